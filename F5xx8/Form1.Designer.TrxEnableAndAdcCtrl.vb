Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()

        Me.chkLblTxVga2EnV.TextCheckbox = ""
        Me.chkLblTxVga2EnV.TextChecked = "Enabled"
        Me.chkLblTxVga2EnV.TextUnchecked = "Disabled"
        Me.chkLblTxVga2EnV.ToolTipCheckBoxHint = ""
        '
        'chkLblTxPsEnV
        '
        Me.chkLblTxPsEnV.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkLblTxPsEnV.Checked = True
        Me.chkLblTxPsEnV.Location = New System.Drawing.Point(131, 35)
        Me.chkLblTxPsEnV.MinimumSize = New System.Drawing.Size(50, 30)
        Me.chkLblTxPsEnV.Name = "chkLblTxPsEnV"
        Me.chkLblTxPsEnV.SeparateLabel = True
        Me.chkLblTxPsEnV.Size = New System.Drawing.Size(89, 30)
        Me.chkLblTxPsEnV.TabIndex = 45
        Me.chkLblTxPsEnV.TextCheckbox = ""
        Me.chkLblTxPsEnV.TextChecked = "Enabled"
        Me.chkLblTxPsEnV.TextUnchecked = "Disabled"
        Me.chkLblTxPsEnV.ToolTipCheckBoxHint = ""
        '
        'chkLblTxDrvEnV
        '
        Me.chkLblTxDrvEnV.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkLblTxDrvEnV.Checked = True
        Me.chkLblTxDrvEnV.Location = New System.Drawing.Point(131, 33)
        Me.chkLblTxDrvEnV.MinimumSize = New System.Drawing.Size(50, 30)
        Me.chkLblTxDrvEnV.Name = "chkLblTxDrvEnV"
        Me.chkLblTxDrvEnV.SeparateLabel = True
        Me.chkLblTxDrvEnV.Size = New System.Drawing.Size(89, 30)
        Me.chkLblTxDrvEnV.TabIndex = 46
        Me.chkLblTxDrvEnV.TextCheckbox = ""
        Me.chkLblTxDrvEnV.TextChecked = "Enabled"
        Me.chkLblTxDrvEnV.TextUnchecked = "Disabled"
        Me.chkLblTxDrvEnV.ToolTipCheckBoxHint = ""
        '
        'chkLblTxPaEnV
        '
        Me.chkLblTxPaEnV.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkLblTxPaEnV.Checked = True
        Me.chkLblTxPaEnV.Location = New System.Drawing.Point(131, 31)
        Me.chkLblTxPaEnV.MinimumSize = New System.Drawing.Size(50, 30)
        Me.chkLblTxPaEnV.Name = "chkLblTxPaEnV"
        Me.chkLblTxPaEnV.SeparateLabel = True
        Me.chkLblTxPaEnV.Size = New System.Drawing.Size(89, 30)
        Me.chkLblTxPaEnV.TabIndex = 47
        Me.chkLblTxPaEnV.TextCheckbox = ""
        Me.chkLblTxPaEnV.TextChecked = "Enabled"
        Me.chkLblTxPaEnV.TextUnchecked = "Disabled"
        Me.chkLblTxPaEnV.ToolTipCheckBoxHint = ""
        '
        'chkLblTxVga1EnH
        '
        Me.chkLblTxVga1EnH.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkLblTxVga1EnH.Checked = True
        Me.chkLblTxVga1EnH.Location = New System.Drawing.Point(234, 39)
        Me.chkLblTxVga1EnH.MinimumSize = New System.Drawing.Size(50, 30)
        Me.chkLblTxVga1EnH.Name = "chkLblTxVga1EnH"
        Me.chkLblTxVga1EnH.SeparateLabel = True
        Me.chkLblTxVga1EnH.Size = New System.Drawing.Size(89, 30)
        Me.chkLblTxVga1EnH.TabIndex = 21
        Me.chkLblTxVga1EnH.TextCheckbox = ""
        Me.chkLblTxVga1EnH.TextChecked = "Enabled"
        Me.chkLblTxVga1EnH.TextUnchecked = "Disabled"
        Me.chkLblTxVga1EnH.ToolTipCheckBoxHint = ""
        '
        'chkLblTxVga2EnH
        '
        Me.chkLblTxVga2EnH.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkLblTxVga2EnH.Checked = True
        Me.chkLblTxVga2EnH.Location = New System.Drawing.Point(234, 37)
        Me.chkLblTxVga2EnH.MinimumSize = New System.Drawing.Size(50, 30)
        Me.chkLblTxVga2EnH.Name = "chkLblTxVga2EnH"
        Me.chkLblTxVga2EnH.SeparateLabel = True
        Me.chkLblTxVga2EnH.Size = New System.Drawing.Size(89, 30)
        Me.chkLblTxVga2EnH.TabIndex = 31
        Me.chkLblTxVga2EnH.TextCheckbox = ""
        Me.chkLblTxVga2EnH.TextChecked = "Enabled"
        Me.chkLblTxVga2EnH.TextUnchecked = "Disabled"
        Me.chkLblTxVga2EnH.ToolTipCheckBoxHint = ""
        '
        'chkLblTxPsEnH
        '
        Me.chkLblTxPsEnH.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkLblTxPsEnH.Checked = True
        Me.chkLblTxPsEnH.Location = New System.Drawing.Point(234, 35)
        Me.chkLblTxPsEnH.MinimumSize = New System.Drawing.Size(50, 30)
        Me.chkLblTxPsEnH.Name = "chkLblTxPsEnH"
        Me.chkLblTxPsEnH.SeparateLabel = True
        Me.chkLblTxPsEnH.Size = New System.Drawing.Size(89, 30)
        Me.chkLblTxPsEnH.TabIndex = 32
        Me.chkLblTxPsEnH.TextCheckbox = ""
        Me.chkLblTxPsEnH.TextChecked = "Enabled"
        Me.chkLblTxPsEnH.TextUnchecked = "Disabled"
        Me.chkLblTxPsEnH.ToolTipCheckBoxHint = ""
        '
        'chkLblTxDrvEnH
        '
        Me.chkLblTxDrvEnH.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkLblTxDrvEnH.Checked = True
        Me.chkLblTxDrvEnH.Location = New System.Drawing.Point(234, 33)
        Me.chkLblTxDrvEnH.MinimumSize = New System.Drawing.Size(50, 30)
        Me.chkLblTxDrvEnH.Name = "chkLblTxDrvEnH"
        Me.chkLblTxDrvEnH.SeparateLabel = True
        Me.chkLblTxDrvEnH.Size = New System.Drawing.Size(89, 30)
        Me.chkLblTxDrvEnH.TabIndex = 33
        Me.chkLblTxDrvEnH.TextCheckbox = ""
        Me.chkLblTxDrvEnH.TextChecked = "Enabled"
        Me.chkLblTxDrvEnH.TextUnchecked = "Disabled"
        Me.chkLblTxDrvEnH.ToolTipCheckBoxHint = ""
        '
        'chkLblTxPaEnH
        '
        Me.chkLblTxPaEnH.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkLblTxPaEnH.Checked = True
        Me.chkLblTxPaEnH.Location = New System.Drawing.Point(234, 31)
        Me.chkLblTxPaEnH.MinimumSize = New System.Drawing.Size(50, 30)
        Me.chkLblTxPaEnH.Name = "chkLblTxPaEnH"
        Me.chkLblTxPaEnH.SeparateLabel = True
        Me.chkLblTxPaEnH.Size = New System.Drawing.Size(89, 30)
        Me.chkLblTxPaEnH.TabIndex = 36
        Me.chkLblTxPaEnH.TextCheckbox = ""
        Me.chkLblTxPaEnH.TextChecked = "Enabled"
        Me.chkLblTxPaEnH.TextUnchecked = "Disabled"
        Me.chkLblTxPaEnH.ToolTipCheckBoxHint = ""
        '
        'Label519
        '
        Me.Label519.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label519.AutoSize = True
        Me.Label519.Location = New System.Drawing.Point(335, 36)
        Me.Label519.Name = "Label519"
        Me.Label519.Size = New System.Drawing.Size(1, 1)
        Me.Label519.TabIndex = 22
        Me.Label519.Text = "Transmit VGA 1 Enable"
        '
        'Label521
        '
        Me.Label521.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label521.AutoSize = True
        Me.Label521.Location = New System.Drawing.Point(335, 34)
        Me.Label521.Name = "Label521"
        Me.Label521.Size = New System.Drawing.Size(1, 1)
        Me.Label521.TabIndex = 24
        Me.Label521.Text = "Transmit VGA 2 Enable"
        '
        'Label523
        '
        Me.Label523.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label523.AutoSize = True
        Me.Label523.Location = New System.Drawing.Point(335, 32)
        Me.Label523.Name = "Label523"
        Me.Label523.Size = New System.Drawing.Size(1, 1)
        Me.Label523.TabIndex = 26
        Me.Label523.Text = "Transmit Phase Shifter Enable"
        '
        'Label525
        '
        Me.Label525.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label525.AutoSize = True
        Me.Label525.Location = New System.Drawing.Point(335, 30)
        Me.Label525.Name = "Label525"
        Me.Label525.Size = New System.Drawing.Size(1, 1)
        Me.Label525.TabIndex = 34
        Me.Label525.Text = "Transmit Driver Amplifier Enable"
        '
        'Label526
        '
        Me.Label526.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label526.AutoSize = True
        Me.Label526.Location = New System.Drawing.Point(335, 28)
        Me.Label526.Name = "Label526"
        Me.Label526.Size = New System.Drawing.Size(1, 1)
        Me.Label526.TabIndex = 37
        Me.Label526.Text = "Transmit Power Amplifier Enable"
        '
        'tabPageTrxReceive
        '
        Me.tabPageTrxReceive.Controls.Add(Me.TableLayoutPanel4)
        Me.tabPageTrxReceive.Location = New System.Drawing.Point(4, 22)
        Me.tabPageTrxReceive.Name = "tabPageTrxReceive"
        Me.tabPageTrxReceive.Padding = New System.Windows.Forms.Padding(3)
        Me.tabPageTrxReceive.Size = New System.Drawing.Size(184, 48)
        Me.tabPageTrxReceive.TabIndex = 1
        Me.tabPageTrxReceive.Text = "Receive"
        Me.tabPageTrxReceive.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel4
        '
        Me.TableLayoutPanel4.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetDouble
        Me.TableLayoutPanel4.ColumnCount = 4
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 120.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel4.Controls.Add(Me.Label2, 3, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.lblRxVgaEnable, 0, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.Label21, 0, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.Label48, 2, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.Label49, 3, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.lblRxPsEnable, 0, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.Label54, 3, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.chkLblRxVgaEnH, 2, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.lblRxLna2Enable, 0, 3)
        Me.TableLayoutPanel4.Controls.Add(Me.Label57, 3, 3)
        Me.TableLayoutPanel4.Controls.Add(Me.lblRxLna1Enable, 0, 4)
        Me.TableLayoutPanel4.Controls.Add(Me.Label63, 3, 4)
        Me.TableLayoutPanel4.Controls.Add(Me.chkLblRxPsEnH, 2, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.chkLblRxLna2EnH, 2, 3)
        Me.TableLayoutPanel4.Controls.Add(Me.chkLblRxLna1EnH, 2, 4)
        Me.TableLayoutPanel4.Controls.Add(Me.Label86, 1, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.chkLblRxVgaEnV, 1, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.chkLblRxPsEnV, 1, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.chkLblRxLna2EnV, 1, 3)
        Me.TableLayoutPanel4.Controls.Add(Me.chkLblRxLna1EnV, 1, 4)
        Me.TableLayoutPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel4.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        Me.TableLayoutPanel4.RowCount = 10
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 11.11111!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 11.11111!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 11.11111!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 11.11111!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 11.11111!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 11.11111!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 11.11111!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 11.11111!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 11.11111!))
        Me.TableLayoutPanel4.Size = New System.Drawing.Size(178, 42)
        Me.TableLayoutPanel4.TabIndex = 5
        '
        'Label2
        '
        Me.Label2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(335, 36)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(1, 1)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "Receiver VGA Enable"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblRxVgaEnable
        '
        Me.lblRxVgaEnable.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblRxVgaEnable.AutoSize = True
        Me.lblRxVgaEnable.Location = New System.Drawing.Point(21, 36)
        Me.lblRxVgaEnable.Name = "lblRxVgaEnable"
        Me.lblRxVgaEnable.Size = New System.Drawing.Size(83, 1)
        Me.lblRxVgaEnable.TabIndex = 6
        Me.lblRxVgaEnable.Text = "RX VGA Enable"
        Me.lblRxVgaEnable.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label21
        '
        Me.Label21.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(43, 11)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(39, 13)
        Me.Label21.TabIndex = 0
        Me.Label21.Text = "Name"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label48
        '
        Me.Label48.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.Location = New System.Drawing.Point(247, 11)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(64, 13)
        Me.Label48.TabIndex = 1
        Me.Label48.Text = "Horizontal"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label49
        '
        Me.Label49.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.Location = New System.Drawing.Point(335, 11)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(1, 13)
        Me.Label49.TabIndex = 2
        Me.Label49.Text = "Description"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblRxPsEnable
        '
        Me.lblRxPsEnable.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblRxPsEnable.AutoSize = True
        Me.lblRxPsEnable.Location = New System.Drawing.Point(25, 37)
        Me.lblRxPsEnable.Name = "lblRxPsEnable"
        Me.lblRxPsEnable.Size = New System.Drawing.Size(75, 1)
        Me.lblRxPsEnable.TabIndex = 3
        Me.lblRxPsEnable.Text = "RX PS Enable"
        Me.lblRxPsEnable.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label54
        '
        Me.Label54.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(335, 37)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(1, 1)
        Me.Label54.TabIndex = 5
        Me.Label54.Text = "Receive Phase Shifter Enable"
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkLblRxVgaEnH
        '
        Me.chkLblRxVgaEnH.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkLblRxVgaEnH.Checked = True
        Me.chkLblRxVgaEnH.Location = New System.Drawing.Point(234, 39)
        Me.chkLblRxVgaEnH.MinimumSize = New System.Drawing.Size(50, 30)
        Me.chkLblRxVgaEnH.Name = "chkLblRxVgaEnH"
        Me.chkLblRxVgaEnH.SeparateLabel = True
        Me.chkLblRxVgaEnH.Size = New System.Drawing.Size(89, 30)
        Me.chkLblRxVgaEnH.TabIndex = 15
        Me.chkLblRxVgaEnH.TextCheckbox = ""
        Me.chkLblRxVgaEnH.TextChecked = "Enabled"
        Me.chkLblRxVgaEnH.TextUnchecked = "Disabled"
        Me.chkLblRxVgaEnH.ToolTipCheckBoxHint = ""
        '
        'lblRxLna2Enable
        '
        Me.lblRxLna2Enable.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblRxLna2Enable.AutoSize = True
        Me.lblRxLna2Enable.Location = New System.Drawing.Point(19, 38)
        Me.lblRxLna2Enable.Name = "lblRxLna2Enable"
        Me.lblRxLna2Enable.Size = New System.Drawing.Size(88, 1)
        Me.lblRxLna2Enable.TabIndex = 10
        Me.lblRxLna2Enable.Text = "RX LNA2 Enable"
        '
        'Label57
        '
        Me.Label57.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label57.AutoSize = True
        Me.Label57.Location = New System.Drawing.Point(335, 38)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(1, 1)
        Me.Label57.TabIndex = 18
        Me.Label57.Text = "Receive LNA 2 Enable"
        '
        'lblRxLna1Enable
        '
        Me.lblRxLna1Enable.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblRxLna1Enable.AutoSize = True
        Me.lblRxLna1Enable.Location = New System.Drawing.Point(19, 39)
        Me.lblRxLna1Enable.Name = "lblRxLna1Enable"
        Me.lblRxLna1Enable.Size = New System.Drawing.Size(88, 1)
        Me.lblRxLna1Enable.TabIndex = 11
        Me.lblRxLna1Enable.Text = "RX LNA1 Enable"
        '
        'Label63
        '
        Me.Label63.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label63.AutoSize = True
        Me.Label63.Location = New System.Drawing.Point(335, 39)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(1, 1)
        Me.Label63.TabIndex = 20
        Me.Label63.Text = "Receive LNA 1 Enable"
        '
        'chkLblRxPsEnH
        '
        Me.chkLblRxPsEnH.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkLblRxPsEnH.Checked = True
        Me.chkLblRxPsEnH.Location = New System.Drawing.Point(234, 40)
        Me.chkLblRxPsEnH.MinimumSize = New System.Drawing.Size(50, 30)
        Me.chkLblRxPsEnH.Name = "chkLblRxPsEnH"
        Me.chkLblRxPsEnH.SeparateLabel = True
        Me.chkLblRxPsEnH.Size = New System.Drawing.Size(89, 30)
        Me.chkLblRxPsEnH.TabIndex = 28
        Me.chkLblRxPsEnH.TextCheckbox = ""
        Me.chkLblRxPsEnH.TextChecked = "Enabled"
        Me.chkLblRxPsEnH.TextUnchecked = "Disabled"
        Me.chkLblRxPsEnH.ToolTipCheckBoxHint = ""
        '
        'chkLblRxLna2EnH
        '
        Me.chkLblRxLna2EnH.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkLblRxLna2EnH.Checked = True
        Me.chkLblRxLna2EnH.Location = New System.Drawing.Point(234, 41)
        Me.chkLblRxLna2EnH.MinimumSize = New System.Drawing.Size(50, 30)
        Me.chkLblRxLna2EnH.Name = "chkLblRxLna2EnH"
        Me.chkLblRxLna2EnH.SeparateLabel = True
        Me.chkLblRxLna2EnH.Size = New System.Drawing.Size(89, 30)
        Me.chkLblRxLna2EnH.TabIndex = 29
        Me.chkLblRxLna2EnH.TextCheckbox = ""
        Me.chkLblRxLna2EnH.TextChecked = "Enabled"
        Me.chkLblRxLna2EnH.TextUnchecked = "Disabled"
        Me.chkLblRxLna2EnH.ToolTipCheckBoxHint = ""
        '
        'chkLblRxLna1EnH
        '
        Me.chkLblRxLna1EnH.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkLblRxLna1EnH.Checked = True
        Me.chkLblRxLna1EnH.Location = New System.Drawing.Point(234, 42)
        Me.chkLblRxLna1EnH.MinimumSize = New System.Drawing.Size(50, 30)
        Me.chkLblRxLna1EnH.Name = "chkLblRxLna1EnH"
        Me.chkLblRxLna1EnH.SeparateLabel = True
        Me.chkLblRxLna1EnH.Size = New System.Drawing.Size(89, 30)
        Me.chkLblRxLna1EnH.TabIndex = 30
        Me.chkLblRxLna1EnH.TextCheckbox = ""
        Me.chkLblRxLna1EnH.TextChecked = "Enabled"
        Me.chkLblRxLna1EnH.TextUnchecked = "Disabled"
        Me.chkLblRxLna1EnH.ToolTipCheckBoxHint = ""
        '
        'Label86
        '
        Me.Label86.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label86.AutoSize = True
        Me.Label86.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label86.Location = New System.Drawing.Point(151, 11)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(50, 13)
        Me.Label86.TabIndex = 38
        Me.Label86.Text = "Vertical"
        '
        'chkLblRxVgaEnV
        '
        Me.chkLblRxVgaEnV.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkLblRxVgaEnV.Checked = True
        Me.chkLblRxVgaEnV.Location = New System.Drawing.Point(131, 39)
        Me.chkLblRxVgaEnV.MinimumSize = New System.Drawing.Size(50, 30)
        Me.chkLblRxVgaEnV.Name = "chkLblRxVgaEnV"
        Me.chkLblRxVgaEnV.SeparateLabel = True
        Me.chkLblRxVgaEnV.Size = New System.Drawing.Size(89, 30)
        Me.chkLblRxVgaEnV.TabIndex = 39
        Me.chkLblRxVgaEnV.TextCheckbox = ""
        Me.chkLblRxVgaEnV.TextChecked = "Enabled"
        Me.chkLblRxVgaEnV.TextUnchecked = "Disabled"
        Me.chkLblRxVgaEnV.ToolTipCheckBoxHint = ""
        '
        'chkLblRxPsEnV
        '
        Me.chkLblRxPsEnV.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkLblRxPsEnV.Checked = True
        Me.chkLblRxPsEnV.Location = New System.Drawing.Point(131, 40)
        Me.chkLblRxPsEnV.MinimumSize = New System.Drawing.Size(50, 30)
        Me.chkLblRxPsEnV.Name = "chkLblRxPsEnV"
        Me.chkLblRxPsEnV.SeparateLabel = True
        Me.chkLblRxPsEnV.Size = New System.Drawing.Size(89, 30)
        Me.chkLblRxPsEnV.TabIndex = 40
        Me.chkLblRxPsEnV.TextCheckbox = ""
        Me.chkLblRxPsEnV.TextChecked = "Enabled"
        Me.chkLblRxPsEnV.TextUnchecked = "Disabled"
        Me.chkLblRxPsEnV.ToolTipCheckBoxHint = ""
        '
        'chkLblRxLna2EnV
        '
        Me.chkLblRxLna2EnV.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkLblRxLna2EnV.Checked = True
        Me.chkLblRxLna2EnV.Location = New System.Drawing.Point(131, 41)
        Me.chkLblRxLna2EnV.MinimumSize = New System.Drawing.Size(50, 30)
        Me.chkLblRxLna2EnV.Name = "chkLblRxLna2EnV"
        Me.chkLblRxLna2EnV.SeparateLabel = True
        Me.chkLblRxLna2EnV.Size = New System.Drawing.Size(89, 30)
        Me.chkLblRxLna2EnV.TabIndex = 41
        Me.chkLblRxLna2EnV.TextCheckbox = ""
        Me.chkLblRxLna2EnV.TextChecked = "Enabled"
        Me.chkLblRxLna2EnV.TextUnchecked = "Disabled"
        Me.chkLblRxLna2EnV.ToolTipCheckBoxHint = ""
        '
        'chkLblRxLna1EnV
        '
        Me.chkLblRxLna1EnV.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkLblRxLna1EnV.Checked = True
        Me.chkLblRxLna1EnV.Location = New System.Drawing.Point(131, 42)
        Me.chkLblRxLna1EnV.MinimumSize = New System.Drawing.Size(50, 30)
        Me.chkLblRxLna1EnV.Name = "chkLblRxLna1EnV"
        Me.chkLblRxLna1EnV.SeparateLabel = True
        Me.chkLblRxLna1EnV.Size = New System.Drawing.Size(89, 30)
        Me.chkLblRxLna1EnV.TabIndex = 42
        Me.chkLblRxLna1EnV.TextCheckbox = ""
        Me.chkLblRxLna1EnV.TextChecked = "Enabled"
        Me.chkLblRxLna1EnV.TextUnchecked = "Disabled"
        Me.chkLblRxLna1EnV.ToolTipCheckBoxHint = ""
        '
        'tabPageAdc
        '
        Me.tabPageAdc.Controls.Add(Me.TabControlADC)
        Me.tabPageAdc.Location = New System.Drawing.Point(4, 22)
        Me.tabPageAdc.Name = "tabPageAdc"
        Me.tabPageAdc.Size = New System.Drawing.Size(184, 48)
        Me.tabPageAdc.TabIndex = 7
        Me.tabPageAdc.Text = "ADC"
        Me.tabPageAdc.UseVisualStyleBackColor = True
        '
        'TabControlADC
        '
        Me.TabControlADC.Controls.Add(Me.TabPage17)
        Me.TabControlADC.Controls.Add(Me.TabPage18)
        Me.TabControlADC.Controls.Add(Me.TabPage12)
        Me.TabControlADC.Controls.Add(Me.TabPage15)
        Me.TabControlADC.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlADC.Location = New System.Drawing.Point(0, 0)
        Me.TabControlADC.Name = "TabControlADC"
        Me.TabControlADC.SelectedIndex = 0
        Me.TabControlADC.Size = New System.Drawing.Size(184, 48)
        Me.TabControlADC.TabIndex = 0
        '
        'TabPage17
        '
        Me.TabPage17.Controls.Add(Me.tlpChipCtrlAdcAdcCtrl)
        Me.TabPage17.Location = New System.Drawing.Point(4, 22)
        Me.TabPage17.Name = "TabPage17"
        Me.TabPage17.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage17.Size = New System.Drawing.Size(176, 22)
        Me.TabPage17.TabIndex = 2
        Me.TabPage17.Text = "ADC Control"
        Me.TabPage17.UseVisualStyleBackColor = True
        '
        'tlpChipCtrlAdcAdcCtrl
        '
        Me.tlpChipCtrlAdcAdcCtrl.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetDouble
        Me.tlpChipCtrlAdcAdcCtrl.ColumnCount = 3
        Me.tlpChipCtrlAdcAdcCtrl.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 120.0!))
        Me.tlpChipCtrlAdcAdcCtrl.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 130.0!))
        Me.tlpChipCtrlAdcAdcCtrl.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpChipCtrlAdcAdcCtrl.Controls.Add(Me.Label419, 2, 6)
        Me.tlpChipCtrlAdcAdcCtrl.Controls.Add(Me.Label434, 0, 10)
        Me.tlpChipCtrlAdcAdcCtrl.Controls.Add(Me.Label408, 2, 7)
        Me.tlpChipCtrlAdcAdcCtrl.Controls.Add(Me.Label409, 0, 7)
        Me.tlpChipCtrlAdcAdcCtrl.Controls.Add(Me.Label410, 0, 0)
        Me.tlpChipCtrlAdcAdcCtrl.Controls.Add(Me.Label411, 1, 0)
        Me.tlpChipCtrlAdcAdcCtrl.Controls.Add(Me.Label412, 2, 0)
        Me.tlpChipCtrlAdcAdcCtrl.Controls.Add(Me.Label413, 0, 1)
        Me.tlpChipCtrlAdcAdcCtrl.Controls.Add(Me.Label414, 0, 2)
        Me.tlpChipCtrlAdcAdcCtrl.Controls.Add(Me.Label415, 0, 3)
        Me.tlpChipCtrlAdcAdcCtrl.Controls.Add(Me.Label416, 0, 4)
        Me.tlpChipCtrlAdcAdcCtrl.Controls.Add(Me.Label417, 0, 5)
        Me.tlpChipCtrlAdcAdcCtrl.Controls.Add(Me.Label418, 0, 6)
        Me.tlpChipCtrlAdcAdcCtrl.Controls.Add(Me.Label420, 2, 5)
        Me.tlpChipCtrlAdcAdcCtrl.Controls.Add(Me.Label421, 2, 4)
        Me.tlpChipCtrlAdcAdcCtrl.Controls.Add(Me.Label422, 2, 3)
        Me.tlpChipCtrlAdcAdcCtrl.Controls.Add(Me.Label423, 2, 2)
        Me.tlpChipCtrlAdcAdcCtrl.Controls.Add(Me.Label424, 2, 1)
        Me.tlpChipCtrlAdcAdcCtrl.Controls.Add(Me.chkLblAdcStart, 1, 1)
        Me.tlpChipCtrlAdcAdcCtrl.Controls.Add(Me.chkLblAdcIx2, 1, 2)
        Me.tlpChipCtrlAdcAdcCtrl.Controls.Add(Me.chkLblAdcChopperEn, 1, 3)
        Me.tlpChipCtrlAdcAdcCtrl.Controls.Add(Me.chkLblAdcLsbSel, 1, 4)
        Me.tlpChipCtrlAdcAdcCtrl.Controls.Add(Me.Label447, 0, 8)
        Me.tlpChipCtrlAdcAdcCtrl.Controls.Add(Me.Label446, 0, 9)
        Me.tlpChipCtrlAdcAdcCtrl.Controls.Add(Me.Label435, 2, 8)
        Me.tlpChipCtrlAdcAdcCtrl.Controls.Add(Me.Label425, 2, 9)
        Me.tlpChipCtrlAdcAdcCtrl.Controls.Add(Me.Label445, 2, 10)
        Me.tlpChipCtrlAdcAdcCtrl.Controls.Add(Me.cmbIdcTestSelect, 1, 10)
        Me.tlpChipCtrlAdcAdcCtrl.Controls.Add(Me.chkLblPdetDiffMode, 1, 9)
        Me.tlpChipCtrlAdcAdcCtrl.Controls.Add(Me.cmbOscFreqSelect, 1, 8)
        Me.tlpChipCtrlAdcAdcCtrl.Controls.Add(Me.chkLblOscEn, 1, 7)
        Me.tlpChipCtrlAdcAdcCtrl.Controls.Add(Me.cmbAoutSelect, 1, 6)
        Me.tlpChipCtrlAdcAdcCtrl.Controls.Add(Me.chkLblAoutEn, 1, 5)
        Me.tlpChipCtrlAdcAdcCtrl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpChipCtrlAdcAdcCtrl.Location = New System.Drawing.Point(3, 3)
        Me.tlpChipCtrlAdcAdcCtrl.Name = "tlpChipCtrlAdcAdcCtrl"
        Me.tlpChipCtrlAdcAdcCtrl.RowCount = 11
        Me.tlpChipCtrlAdcAdcCtrl.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.tlpChipCtrlAdcAdcCtrl.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.tlpChipCtrlAdcAdcCtrl.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.tlpChipCtrlAdcAdcCtrl.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.tlpChipCtrlAdcAdcCtrl.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.tlpChipCtrlAdcAdcCtrl.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.tlpChipCtrlAdcAdcCtrl.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.tlpChipCtrlAdcAdcCtrl.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.tlpChipCtrlAdcAdcCtrl.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.tlpChipCtrlAdcAdcCtrl.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.tlpChipCtrlAdcAdcCtrl.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.tlpChipCtrlAdcAdcCtrl.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpChipCtrlAdcAdcCtrl.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpChipCtrlAdcAdcCtrl.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpChipCtrlAdcAdcCtrl.Size = New System.Drawing.Size(170, 16)
        Me.tlpChipCtrlAdcAdcCtrl.TabIndex = 4
        '
        'Label419
        '
        Me.Label419.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label419.AutoSize = True
        Me.Label419.Location = New System.Drawing.Point(262, 26)
        Me.Label419.Name = "Label419"
        Me.Label419.Size = New System.Drawing.Size(1, 1)
        Me.Label419.TabIndex = 44
        Me.Label419.Text = "AOUT Mux Selection"
        '
        'Label434
        '
        Me.Label434.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label434.AutoSize = True
        Me.Label434.Location = New System.Drawing.Point(35, 18)
        Me.Label434.Name = "Label434"
        Me.Label434.Size = New System.Drawing.Size(56, 1)
        Me.Label434.TabIndex = 28
        Me.Label434.Text = "IDC TEST"
        '
        'Label408
        '
        Me.Label408.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label408.AutoSize = True
        Me.Label408.Location = New System.Drawing.Point(262, 24)
        Me.Label408.Name = "Label408"
        Me.Label408.Size = New System.Drawing.Size(1, 1)
        Me.Label408.TabIndex = 25
        Me.Label408.Text = "Oscillator Enable"
        '
        'Label409
        '
        Me.Label409.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label409.AutoSize = True
        Me.Label409.Location = New System.Drawing.Point(39, 24)
        Me.Label409.Name = "Label409"
        Me.Label409.Size = New System.Drawing.Size(47, 1)
        Me.Label409.TabIndex = 23
        Me.Label409.Text = "OSC EN"
        '
        'Label410
        '
        Me.Label410.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label410.AutoSize = True
        Me.Label410.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label410.Location = New System.Drawing.Point(43, 11)
        Me.Label410.Name = "Label410"
        Me.Label410.Size = New System.Drawing.Size(39, 13)
        Me.Label410.TabIndex = 0
        Me.Label410.Text = "Name"
        Me.Label410.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label411
        '
        Me.Label411.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label411.AutoSize = True
        Me.Label411.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label411.Location = New System.Drawing.Point(167, 11)
        Me.Label411.Name = "Label411"
        Me.Label411.Size = New System.Drawing.Size(47, 13)
        Me.Label411.TabIndex = 1
        Me.Label411.Text = "Control"
        Me.Label411.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label412
        '
        Me.Label412.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label412.AutoSize = True
        Me.Label412.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label412.Location = New System.Drawing.Point(262, 11)
        Me.Label412.Name = "Label412"
        Me.Label412.Size = New System.Drawing.Size(1, 13)
        Me.Label412.TabIndex = 2
        Me.Label412.Text = "Description"
        Me.Label412.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label413
        '
        Me.Label413.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label413.AutoSize = True
        Me.Label413.Location = New System.Drawing.Point(29, 36)
        Me.Label413.Name = "Label413"
        Me.Label413.Size = New System.Drawing.Size(68, 1)
        Me.Label413.TabIndex = 3
        Me.Label413.Text = "ADC START"
        '
        'Label414
        '
        Me.Label414.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label414.AutoSize = True
        Me.Label414.Location = New System.Drawing.Point(37, 34)
        Me.Label414.Name = "Label414"
        Me.Label414.Size = New System.Drawing.Size(51, 1)
        Me.Label414.TabIndex = 4
        Me.Label414.Text = "ADC I 2X"
        '
        'Label415
        '
        Me.Label415.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label415.AutoSize = True
        Me.Label415.Location = New System.Drawing.Point(24, 32)
        Me.Label415.Name = "Label415"
        Me.Label415.Size = New System.Drawing.Size(77, 1)
        Me.Label415.TabIndex = 5
        Me.Label415.Text = "CHOPPER EN"
        '
        'Label416
        '
        Me.Label416.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label416.AutoSize = True
        Me.Label416.Location = New System.Drawing.Point(38, 30)
        Me.Label416.Name = "Label416"
        Me.Label416.Size = New System.Drawing.Size(50, 1)
        Me.Label416.TabIndex = 6
        Me.Label416.Text = "LSB SEL"
        '
        'Label417
        '
        Me.Label417.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label417.AutoSize = True
        Me.Label417.Location = New System.Drawing.Point(35, 28)
        Me.Label417.Name = "Label417"
        Me.Label417.Size = New System.Drawing.Size(55, 1)
        Me.Label417.TabIndex = 7
        Me.Label417.Text = "AOUT EN"
        '
        'Label418
        '
        Me.Label418.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label418.AutoSize = True
        Me.Label418.Location = New System.Drawing.Point(33, 26)
        Me.Label418.Name = "Label418"
        Me.Label418.Size = New System.Drawing.Size(60, 1)
        Me.Label418.TabIndex = 8
        Me.Label418.Text = "AOUT SEL"
        '
        'Label420
        '
        Me.Label420.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label420.AutoSize = True
        Me.Label420.Location = New System.Drawing.Point(262, 28)
        Me.Label420.Name = "Label420"
        Me.Label420.Size = New System.Drawing.Size(1, 1)
        Me.Label420.TabIndex = 12
        Me.Label420.Text = "AOUT Mux Enable"
        '
        'Label421
        '
        Me.Label421.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label421.AutoSize = True
        Me.Label421.Location = New System.Drawing.Point(262, 30)
        Me.Label421.Name = "Label421"
        Me.Label421.Size = New System.Drawing.Size(1, 1)
        Me.Label421.TabIndex = 13
        Me.Label421.Text = "ADC LSB Select 0 = VREF / 1023  |  1 = VREF / 1055 "
        '
        'Label422
        '
        Me.Label422.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label422.AutoSize = True
        Me.Label422.Location = New System.Drawing.Point(262, 32)
        Me.Label422.Name = "Label422"
        Me.Label422.Size = New System.Drawing.Size(1, 1)
        Me.Label422.TabIndex = 14
        Me.Label422.Text = "ADC Chopper Enable"
        '
        'Label423
        '
        Me.Label423.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label423.AutoSize = True
        Me.Label423.Location = New System.Drawing.Point(262, 34)
        Me.Label423.Name = "Label423"
        Me.Label423.Size = New System.Drawing.Size(1, 1)
        Me.Label423.TabIndex = 15
        Me.Label423.Text = "ADC Bias Current Select  0 = Nominal   |  1 = Double"
        '
        'Label424
        '
        Me.Label424.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label424.AutoSize = True
        Me.Label424.Location = New System.Drawing.Point(262, 36)
        Me.Label424.Name = "Label424"
        Me.Label424.Size = New System.Drawing.Size(1, 1)
        Me.Label424.TabIndex = 16
        Me.Label424.Text = "Start ADC Operation"
        '
        'chkLblAdcStart
        '
        Me.chkLblAdcStart.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkLblAdcStart.Checked = False
        Me.chkLblAdcStart.Location = New System.Drawing.Point(146, 39)
        Me.chkLblAdcStart.MinimumSize = New System.Drawing.Size(50, 30)
        Me.chkLblAdcStart.Name = "chkLblAdcStart"
        Me.chkLblAdcStart.SeparateLabel = True
        Me.chkLblAdcStart.Size = New System.Drawing.Size(89, 30)
        Me.chkLblAdcStart.TabIndex = 17
        Me.chkLblAdcStart.TextCheckbox = ""
        Me.chkLblAdcStart.TextChecked = "Init ADC Op"
        Me.chkLblAdcStart.TextUnchecked = "Idle"
        Me.chkLblAdcStart.ToolTipCheckBoxHint = ""
        '
        'chkLblAdcIx2
        '
        Me.chkLblAdcIx2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkLblAdcIx2.Checked = False
        Me.chkLblAdcIx2.Location = New System.Drawing.Point(146, 37)
        Me.chkLblAdcIx2.MinimumSize = New System.Drawing.Size(50, 30)
        Me.chkLblAdcIx2.Name = "chkLblAdcIx2"
        Me.chkLblAdcIx2.SeparateLabel = True
        Me.chkLblAdcIx2.Size = New System.Drawing.Size(89, 30)
        Me.chkLblAdcIx2.TabIndex = 18
        Me.chkLblAdcIx2.TextCheckbox = ""
        Me.chkLblAdcIx2.TextChecked = "ADC Double I"
        Me.chkLblAdcIx2.TextUnchecked = "ADC Nominal I"
        Me.chkLblAdcIx2.ToolTipCheckBoxHint = ""
        '
        'chkLblAdcChopperEn
        '
        Me.chkLblAdcChopperEn.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkLblAdcChopperEn.Checked = False
        Me.chkLblAdcChopperEn.Location = New System.Drawing.Point(146, 35)
        Me.chkLblAdcChopperEn.MinimumSize = New System.Drawing.Size(50, 30)
        Me.chkLblAdcChopperEn.Name = "chkLblAdcChopperEn"
        Me.chkLblAdcChopperEn.SeparateLabel = True
        Me.chkLblAdcChopperEn.Size = New System.Drawing.Size(89, 30)
        Me.chkLblAdcChopperEn.TabIndex = 19
        Me.chkLblAdcChopperEn.TextCheckbox = ""
        Me.chkLblAdcChopperEn.TextChecked = "Enabled"
        Me.chkLblAdcChopperEn.TextUnchecked = "Disabled"
        Me.chkLblAdcChopperEn.ToolTipCheckBoxHint = ""
        '
        'chkLblAdcLsbSel
        '
        Me.chkLblAdcLsbSel.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkLblAdcLsbSel.Checked = False
        Me.chkLblAdcLsbSel.Location = New System.Drawing.Point(146, 33)
        Me.chkLblAdcLsbSel.MinimumSize = New System.Drawing.Size(50, 30)
        Me.chkLblAdcLsbSel.Name = "chkLblAdcLsbSel"
        Me.chkLblAdcLsbSel.SeparateLabel = True
        Me.chkLblAdcLsbSel.Size = New System.Drawing.Size(89, 30)
        Me.chkLblAdcLsbSel.TabIndex = 20
        Me.chkLblAdcLsbSel.TextCheckbox = ""
        Me.chkLblAdcLsbSel.TextChecked = "VREF / 1055"
        Me.chkLblAdcLsbSel.TextUnchecked = "VREF / 1023"
        Me.chkLblAdcLsbSel.ToolTipCheckBoxHint = ""
        '
        'Label447
        '
        Me.Label447.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label447.AutoSize = True
        Me.Label447.Location = New System.Drawing.Point(32, 22)
        Me.Label447.Name = "Label447"
        Me.Label447.Size = New System.Drawing.Size(61, 1)
        Me.Label447.TabIndex = 37
        Me.Label447.Text = "OSC FREQ"
        '
        'Label446
        '
        Me.Label446.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label446.AutoSize = True
        Me.Label446.Location = New System.Drawing.Point(14, 20)
        Me.Label446.Name = "Label446"
        Me.Label446.Size = New System.Drawing.Size(97, 1)
        Me.Label446.TabIndex = 36
        Me.Label446.Text = "PDET DIFF MODE"
        '
        'Label435
        '
        Me.Label435.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label435.AutoSize = True
        Me.Label435.Location = New System.Drawing.Point(262, 22)
        Me.Label435.Name = "Label435"
        Me.Label435.Size = New System.Drawing.Size(1, 1)
        Me.Label435.TabIndex = 29
        Me.Label435.Text = "Oscillator Frequency"
        '
        'Label425
        '
        Me.Label425.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label425.AutoSize = True
        Me.Label425.Location = New System.Drawing.Point(262, 20)
        Me.Label425.Name = "Label425"
        Me.Label425.Size = New System.Drawing.Size(1, 1)
        Me.Label425.TabIndex = 26
        Me.Label425.Text = "Power Detector Differential Mode"
        '
        'Label445
        '
        Me.Label445.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label445.AutoSize = True
        Me.Label445.Location = New System.Drawing.Point(262, 18)
        Me.Label445.Name = "Label445"
        Me.Label445.Size = New System.Drawing.Size(1, 1)
        Me.Label445.TabIndex = 35
        Me.Label445.Text = "EXT1 Test Output Select"
        '
        'cmbIdcTestSelect
        '
        Me.cmbIdcTestSelect.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.cmbIdcTestSelect.FormattingEnabled = True
        Me.cmbIdcTestSelect.Items.AddRange(New Object() {"0 : Disabled", "1 : IBG 50uA", "2 : IPT 50uA", "3 : IPT^2 50uA", "4 : ISCT 50uA"})
        Me.cmbIdcTestSelect.Location = New System.Drawing.Point(130, 21)
        Me.cmbIdcTestSelect.Name = "cmbIdcTestSelect"
        Me.cmbIdcTestSelect.Size = New System.Drawing.Size(121, 21)
        Me.cmbIdcTestSelect.TabIndex = 38
        Me.cmbIdcTestSelect.Text = "0 : Disabled"
        '
        'chkLblPdetDiffMode
        '
        Me.chkLblPdetDiffMode.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkLblPdetDiffMode.Checked = False
        Me.chkLblPdetDiffMode.Location = New System.Drawing.Point(146, 23)
        Me.chkLblPdetDiffMode.MinimumSize = New System.Drawing.Size(50, 30)
        Me.chkLblPdetDiffMode.Name = "chkLblPdetDiffMode"
        Me.chkLblPdetDiffMode.SeparateLabel = True
        Me.chkLblPdetDiffMode.Size = New System.Drawing.Size(89, 30)
        Me.chkLblPdetDiffMode.TabIndex = 39
        Me.chkLblPdetDiffMode.TextCheckbox = ""
        Me.chkLblPdetDiffMode.TextChecked = "No Diff"
        Me.chkLblPdetDiffMode.TextUnchecked = "Software Diff"
        Me.chkLblPdetDiffMode.ToolTipCheckBoxHint = ""
        '
        'cmbOscFreqSelect
        '
        Me.cmbOscFreqSelect.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.cmbOscFreqSelect.FormattingEnabled = True
        Me.cmbOscFreqSelect.Items.AddRange(New Object() {"0 : 80MHz", "1 : 40MHz", "2 : 20MHz", "3 : OFF"})
        Me.cmbOscFreqSelect.Location = New System.Drawing.Point(130, 25)
        Me.cmbOscFreqSelect.Name = "cmbOscFreqSelect"
        Me.cmbOscFreqSelect.Size = New System.Drawing.Size(121, 21)
        Me.cmbOscFreqSelect.TabIndex = 40
        Me.cmbOscFreqSelect.Text = "0 : 80MHz"
        '
        'chkLblOscEn
        '
        Me.chkLblOscEn.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkLblOscEn.Checked = False
        Me.chkLblOscEn.Location = New System.Drawing.Point(146, 27)
        Me.chkLblOscEn.MinimumSize = New System.Drawing.Size(50, 30)
        Me.chkLblOscEn.Name = "chkLblOscEn"
        Me.chkLblOscEn.SeparateLabel = True
        Me.chkLblOscEn.Size = New System.Drawing.Size(89, 30)
        Me.chkLblOscEn.TabIndex = 41
        Me.chkLblOscEn.TextCheckbox = ""
        Me.chkLblOscEn.TextChecked = "Enabled"
        Me.chkLblOscEn.TextUnchecked = "Disabled"
        Me.chkLblOscEn.ToolTipCheckBoxHint = ""
        '
        'cmbAoutSelect
        '
        Me.cmbAoutSelect.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.cmbAoutSelect.FormattingEnabled = True
        Me.cmbAoutSelect.Items.AddRange(New Object() {"0 : REGISTER", "1 : CBN1_TEST", "2 : VREF (1.5V)", "3 : VCM (0.9V)"})
        Me.cmbAoutSelect.Location = New System.Drawing.Point(130, 29)
        Me.cmbAoutSelect.Name = "cmbAoutSelect"
        Me.cmbAoutSelect.Size = New System.Drawing.Size(121, 21)
        Me.cmbAoutSelect.TabIndex = 42
        Me.cmbAoutSelect.Text = "0 : REGISTER"
        '
        'chkLblAoutEn
        '
        Me.chkLblAoutEn.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkLblAoutEn.Checked = False
        Me.chkLblAoutEn.Location = New System.Drawing.Point(146, 31)
        Me.chkLblAoutEn.MinimumSize = New System.Drawing.Size(50, 30)
        Me.chkLblAoutEn.Name = "chkLblAoutEn"
        Me.chkLblAoutEn.SeparateLabel = True
        Me.chkLblAoutEn.Size = New System.Drawing.Size(89, 30)
        Me.chkLblAoutEn.TabIndex = 43
        Me.chkLblAoutEn.TextCheckbox = ""
        Me.chkLblAoutEn.TextChecked = "Enabled"
        Me.chkLblAoutEn.TextUnchecked = "Disabled"
        Me.chkLblAoutEn.ToolTipCheckBoxHint = ""
        '
        'TabPage18
        '
        Me.TabPage18.Controls.Add(Me.tlpChipCtrlAdcAdcClkCtrl)
        Me.TabPage18.Location = New System.Drawing.Point(4, 22)
        Me.TabPage18.Name = "TabPage18"
        Me.TabPage18.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage18.Size = New System.Drawing.Size(184, 48)
        Me.TabPage18.TabIndex = 3
        Me.TabPage18.Text = "ADC Clock Ctrl"
        Me.TabPage18.UseVisualStyleBackColor = True
        '
        'tlpChipCtrlAdcAdcClkCtrl
        '
        Me.tlpChipCtrlAdcAdcClkCtrl.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetDouble
        Me.tlpChipCtrlAdcAdcClkCtrl.ColumnCount = 3
        Me.tlpChipCtrlAdcAdcClkCtrl.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 120.0!))
        Me.tlpChipCtrlAdcAdcClkCtrl.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 101.0!))
        Me.tlpChipCtrlAdcAdcClkCtrl.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpChipCtrlAdcAdcClkCtrl.Controls.Add(Me.Label427, 0, 0)
        Me.tlpChipCtrlAdcAdcClkCtrl.Controls.Add(Me.Label428, 1, 0)
        Me.tlpChipCtrlAdcAdcClkCtrl.Controls.Add(Me.Label429, 2, 0)
        Me.tlpChipCtrlAdcAdcClkCtrl.Controls.Add(Me.Label430, 0, 1)
        Me.tlpChipCtrlAdcAdcClkCtrl.Controls.Add(Me.Label431, 0, 2)
        Me.tlpChipCtrlAdcAdcClkCtrl.Controls.Add(Me.Label432, 0, 3)
        Me.tlpChipCtrlAdcAdcClkCtrl.Controls.Add(Me.Label433, 0, 4)
        Me.tlpChipCtrlAdcAdcClkCtrl.Controls.Add(Me.Label438, 2, 4)
        Me.tlpChipCtrlAdcAdcClkCtrl.Controls.Add(Me.Label439, 2, 3)
        Me.tlpChipCtrlAdcAdcClkCtrl.Controls.Add(Me.Label440, 2, 2)
        Me.tlpChipCtrlAdcAdcClkCtrl.Controls.Add(Me.Label441, 2, 1)
        Me.tlpChipCtrlAdcAdcClkCtrl.Controls.Add(Me.nudAdcClockLow, 1, 1)
        Me.tlpChipCtrlAdcAdcClkCtrl.Controls.Add(Me.nudAdcClockHigh, 1, 2)
        Me.tlpChipCtrlAdcAdcClkCtrl.Controls.Add(Me.nudAdcClockBase, 1, 3)
        Me.tlpChipCtrlAdcAdcClkCtrl.Controls.Add(Me.cmbAdcClockAverages, 1, 4)
        Me.tlpChipCtrlAdcAdcClkCtrl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpChipCtrlAdcAdcClkCtrl.Location = New System.Drawing.Point(3, 3)
        Me.tlpChipCtrlAdcAdcClkCtrl.Name = "tlpChipCtrlAdcAdcClkCtrl"
        Me.tlpChipCtrlAdcAdcClkCtrl.RowCount = 5
        Me.tlpChipCtrlAdcAdcClkCtrl.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.tlpChipCtrlAdcAdcClkCtrl.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.tlpChipCtrlAdcAdcClkCtrl.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.tlpChipCtrlAdcAdcClkCtrl.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.tlpChipCtrlAdcAdcClkCtrl.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.tlpChipCtrlAdcAdcClkCtrl.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpChipCtrlAdcAdcClkCtrl.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpChipCtrlAdcAdcClkCtrl.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpChipCtrlAdcAdcClkCtrl.Size = New System.Drawing.Size(178, 42)
        Me.tlpChipCtrlAdcAdcClkCtrl.TabIndex = 4
        '
        'Label427
        '
        Me.Label427.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label427.AutoSize = True
        Me.Label427.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label427.Location = New System.Drawing.Point(43, 11)
        Me.Label427.Name = "Label427"
        Me.Label427.Size = New System.Drawing.Size(39, 13)
        Me.Label427.TabIndex = 0
        Me.Label427.Text = "Name"
        Me.Label427.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label428
        '
        Me.Label428.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label428.AutoSize = True
        Me.Label428.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label428.Location = New System.Drawing.Point(153, 11)
        Me.Label428.Name = "Label428"
        Me.Label428.Size = New System.Drawing.Size(47, 13)
        Me.Label428.TabIndex = 1
        Me.Label428.Text = "Control"
        Me.Label428.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label429
        '
        Me.Label429.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label429.AutoSize = True
        Me.Label429.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label429.Location = New System.Drawing.Point(233, 11)
        Me.Label429.Name = "Label429"
        Me.Label429.Size = New System.Drawing.Size(1, 13)
        Me.Label429.TabIndex = 2
        Me.Label429.Text = "Description"
        Me.Label429.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label430
        '
        Me.Label430.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label430.AutoSize = True
        Me.Label430.Location = New System.Drawing.Point(23, 36)
        Me.Label430.Name = "Label430"
        Me.Label430.Size = New System.Drawing.Size(80, 1)
        Me.Label430.TabIndex = 3
        Me.Label430.Text = "ADC CLK LOW"
        '
        'Label431
        '
        Me.Label431.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label431.AutoSize = True
        Me.Label431.Location = New System.Drawing.Point(22, 38)
        Me.Label431.Name = "Label431"
        Me.Label431.Size = New System.Drawing.Size(82, 1)
        Me.Label431.TabIndex = 4
        Me.Label431.Text = "ADC CLK HIGH"
        '
        'Label432
        '
        Me.Label432.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label432.AutoSize = True
        Me.Label432.Location = New System.Drawing.Point(18, 40)
        Me.Label432.Name = "Label432"
        Me.Label432.Size = New System.Drawing.Size(89, 1)
        Me.Label432.TabIndex = 5
        Me.Label432.Text = "BASE CLK CTRL"
        '
        'Label433
        '
        Me.Label433.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label433.AutoSize = True
        Me.Label433.Location = New System.Drawing.Point(36, 42)
        Me.Label433.Name = "Label433"
        Me.Label433.Size = New System.Drawing.Size(54, 1)
        Me.Label433.TabIndex = 6
        Me.Label433.Text = "ADC AVG"
        '
        'Label438
        '
        Me.Label438.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label438.AutoSize = True
        Me.Label438.Location = New System.Drawing.Point(233, 42)
        Me.Label438.Name = "Label438"
        Me.Label438.Size = New System.Drawing.Size(1, 1)
        Me.Label438.TabIndex = 13
        Me.Label438.Text = "ADC Averages 0 = NONE |  1-6 = 2^ADC AVG  |  7 = 2^6"
        '
        'Label439
        '
        Me.Label439.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label439.AutoSize = True
        Me.Label439.Location = New System.Drawing.Point(233, 40)
        Me.Label439.Name = "Label439"
        Me.Label439.Size = New System.Drawing.Size(1, 1)
        Me.Label439.TabIndex = 14
        Me.Label439.Text = "ADC BASE Clock as OSC_60MHz / (N+1)"
        '
        'Label440
        '
        Me.Label440.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label440.AutoSize = True
        Me.Label440.Location = New System.Drawing.Point(233, 38)
        Me.Label440.Name = "Label440"
        Me.Label440.Size = New System.Drawing.Size(1, 1)
        Me.Label440.TabIndex = 15
        Me.Label440.Text = "ADC Clock high width as BASE_CLK * (N+1)"
        '
        'Label441
        '
        Me.Label441.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label441.AutoSize = True
        Me.Label441.Location = New System.Drawing.Point(233, 36)
        Me.Label441.Name = "Label441"
        Me.Label441.Size = New System.Drawing.Size(1, 1)
        Me.Label441.TabIndex = 16
        Me.Label441.Text = "ADC Clock low width as BASE_CLK * (N+1)"
        '
        'nudAdcClockLow
        '
        Me.nudAdcClockLow.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudAdcClockLow.Location = New System.Drawing.Point(146, 39)
        Me.nudAdcClockLow.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.nudAdcClockLow.Name = "nudAdcClockLow"
        Me.nudAdcClockLow.Size = New System.Drawing.Size(60, 20)
        Me.nudAdcClockLow.TabIndex = 17
        Me.nudAdcClockLow.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'nudAdcClockHigh
        '
        Me.nudAdcClockHigh.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudAdcClockHigh.Location = New System.Drawing.Point(146, 41)
        Me.nudAdcClockHigh.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.nudAdcClockHigh.Name = "nudAdcClockHigh"
        Me.nudAdcClockHigh.Size = New System.Drawing.Size(60, 20)
        Me.nudAdcClockHigh.TabIndex = 18
        Me.nudAdcClockHigh.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'nudAdcClockBase
        '
        Me.nudAdcClockBase.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudAdcClockBase.Location = New System.Drawing.Point(146, 43)
        Me.nudAdcClockBase.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.nudAdcClockBase.Name = "nudAdcClockBase"
        Me.nudAdcClockBase.Size = New System.Drawing.Size(60, 20)
        Me.nudAdcClockBase.TabIndex = 19
        Me.nudAdcClockBase.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmbAdcClockAverages
        '
        Me.cmbAdcClockAverages.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.cmbAdcClockAverages.FormattingEnabled = True
        Me.cmbAdcClockAverages.Items.AddRange(New Object() {"0 : OFF", "1 : 2 AVG", "2 : 4 AVG", "3 : 8 AVG", "4 : 16 AVG", "5 : 32 AVG", "6 : 64 AVG", "7 : 64 AVG"})
        Me.cmbAdcClockAverages.Location = New System.Drawing.Point(129, 45)
        Me.cmbAdcClockAverages.Name = "cmbAdcClockAverages"
        Me.cmbAdcClockAverages.Size = New System.Drawing.Size(95, 21)
        Me.cmbAdcClockAverages.TabIndex = 43
        Me.cmbAdcClockAverages.Text = "0 : OFF"
        '
        'TabPage12
        '
        Me.TabPage12.Controls.Add(Me.tlpChipCtrlAdcAdcSelect1)
        Me.TabPage12.Location = New System.Drawing.Point(4, 22)
        Me.TabPage12.Name = "TabPage12"
        Me.TabPage12.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage12.Size = New System.Drawing.Size(184, 48)
        Me.TabPage12.TabIndex = 0
        Me.TabPage12.Text = "ADC Select 1"
        Me.TabPage12.UseVisualStyleBackColor = True
        '
        'tlpChipCtrlAdcAdcSelect1
        '
        Me.tlpChipCtrlAdcAdcSelect1.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetDouble
        Me.tlpChipCtrlAdcAdcSelect1.ColumnCount = 3
        Me.tlpChipCtrlAdcAdcSelect1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 120.0!))
        Me.tlpChipCtrlAdcAdcSelect1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 89.0!))
        Me.tlpChipCtrlAdcAdcSelect1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpChipCtrlAdcAdcSelect1.Controls.Add(Me.chkAdcEnExt7, 1, 16)
        Me.tlpChipCtrlAdcAdcSelect1.Controls.Add(Me.chkAdcEnExt6, 1, 15)
        Me.tlpChipCtrlAdcAdcSelect1.Controls.Add(Me.chkAdcEnExt5, 1, 14)
        Me.tlpChipCtrlAdcAdcSelect1.Controls.Add(Me.chkAdcEnExt4, 1, 13)
        Me.tlpChipCtrlAdcAdcSelect1.Controls.Add(Me.chkAdcEnExt3, 1, 12)
        Me.tlpChipCtrlAdcAdcSelect1.Controls.Add(Me.chkAdcEnExt2, 1, 11)
        Me.tlpChipCtrlAdcAdcSelect1.Controls.Add(Me.chkAdcEnExt1, 1, 10)
        Me.tlpChipCtrlAdcAdcSelect1.Controls.Add(Me.chkAdcEnTsenseH4, 1, 9)
        Me.tlpChipCtrlAdcAdcSelect1.Controls.Add(Me.chkAdcEnTsenseH3, 1, 8)
        Me.tlpChipCtrlAdcAdcSelect1.Controls.Add(Me.chkAdcEnTsenseH2, 1, 7)
        Me.tlpChipCtrlAdcAdcSelect1.Controls.Add(Me.chkAdcEnTsenseH1, 1, 6)
        Me.tlpChipCtrlAdcAdcSelect1.Controls.Add(Me.chkAdcEnTsenseV4, 1, 5)
        Me.tlpChipCtrlAdcAdcSelect1.Controls.Add(Me.chkAdcEnTsenseV3, 1, 4)
        Me.tlpChipCtrlAdcAdcSelect1.Controls.Add(Me.chkAdcEnTsenseV2, 1, 3)
    End Sub

End Class
