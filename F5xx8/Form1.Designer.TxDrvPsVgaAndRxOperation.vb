Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart7()
        chkLblTxPaBandgapSelectV.TextCheckbox = ""
        chkLblTxPaBandgapSelectV.TextChecked = "Bandgap"
        chkLblTxPaBandgapSelectV.TextUnchecked = "PTAT"
        chkLblTxPaBandgapSelectV.ToolTipCheckBoxHint = ""
        '
        'chkLblTxPaBandgapSelectH
        '
        chkLblTxPaBandgapSelectH.Anchor = System.Windows.Forms.AnchorStyles.None
        chkLblTxPaBandgapSelectH.Checked = False
        chkLblTxPaBandgapSelectH.Location = New System.Drawing.Point(257, 45)
        chkLblTxPaBandgapSelectH.MinimumSize = New System.Drawing.Size(50, 30)
        chkLblTxPaBandgapSelectH.Name = "chkLblTxPaBandgapSelectH"
        chkLblTxPaBandgapSelectH.SeparateLabel = True
        chkLblTxPaBandgapSelectH.Size = New System.Drawing.Size(74, 30)
        chkLblTxPaBandgapSelectH.TabIndex = 29
        chkLblTxPaBandgapSelectH.TextCheckbox = ""
        chkLblTxPaBandgapSelectH.TextChecked = "Bandgap"
        chkLblTxPaBandgapSelectH.TextUnchecked = "PTAT"
        chkLblTxPaBandgapSelectH.ToolTipCheckBoxHint = ""
        '
        'nudTxPaRcFeedbackEnV
        '
        nudTxPaRcFeedbackEnV.Anchor = System.Windows.Forms.AnchorStyles.None
        nudTxPaRcFeedbackEnV.Checked = False
        nudTxPaRcFeedbackEnV.Location = New System.Drawing.Point(154, 54)
        nudTxPaRcFeedbackEnV.MinimumSize = New System.Drawing.Size(50, 30)
        nudTxPaRcFeedbackEnV.Name = "nudTxPaRcFeedbackEnV"
        nudTxPaRcFeedbackEnV.SeparateLabel = True
        nudTxPaRcFeedbackEnV.Size = New System.Drawing.Size(74, 30)
        nudTxPaRcFeedbackEnV.TabIndex = 30
        nudTxPaRcFeedbackEnV.TextCheckbox = ""
        nudTxPaRcFeedbackEnV.TextChecked = "Enabled"
        nudTxPaRcFeedbackEnV.TextUnchecked = "Disabled"
        nudTxPaRcFeedbackEnV.ToolTipCheckBoxHint = ""
        '
        'nudTxPaRcFeedbackEnH
        '
        nudTxPaRcFeedbackEnH.Anchor = System.Windows.Forms.AnchorStyles.None
        nudTxPaRcFeedbackEnH.Checked = False
        nudTxPaRcFeedbackEnH.Location = New System.Drawing.Point(257, 54)
        nudTxPaRcFeedbackEnH.MinimumSize = New System.Drawing.Size(50, 30)
        nudTxPaRcFeedbackEnH.Name = "nudTxPaRcFeedbackEnH"
        nudTxPaRcFeedbackEnH.SeparateLabel = True
        nudTxPaRcFeedbackEnH.Size = New System.Drawing.Size(74, 30)
        nudTxPaRcFeedbackEnH.TabIndex = 31
        nudTxPaRcFeedbackEnH.TextCheckbox = ""
        nudTxPaRcFeedbackEnH.TextChecked = "Enabled"
        nudTxPaRcFeedbackEnH.TextUnchecked = "Disabled"
        nudTxPaRcFeedbackEnH.ToolTipCheckBoxHint = ""
        '
        'TabPage10
        '
        TabPage10.Controls.Add(Me.TableLayoutPanel13)
        TabPage10.Location = New System.Drawing.Point(4, 22)
        TabPage10.Name = "TabPage10"
        TabPage10.Size = New System.Drawing.Size(184, 48)
        TabPage10.TabIndex = 5
        TabPage10.Text = "TX DRV"
        TabPage10.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel13
        '
        TableLayoutPanel13.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetDouble
        TableLayoutPanel13.ColumnCount = 4
        TableLayoutPanel13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 135.0!))
        TableLayoutPanel13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        TableLayoutPanel13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        TableLayoutPanel13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        TableLayoutPanel13.Controls.Add(Label103, 0, 0)
        TableLayoutPanel13.Controls.Add(Label104, 2, 0)
        TableLayoutPanel13.Controls.Add(Label173, 3, 0)
        TableLayoutPanel13.Controls.Add(Label271, 1, 0)
        TableLayoutPanel13.Controls.Add(Label272, 0, 1)
        TableLayoutPanel13.Controls.Add(Label285, 0, 3)
        TableLayoutPanel13.Controls.Add(Label292, 0, 4)
        TableLayoutPanel13.Controls.Add(Label293, 0, 2)
        TableLayoutPanel13.Controls.Add(Label294, 0, 5)
        TableLayoutPanel13.Controls.Add(Label295, 0, 6)
        TableLayoutPanel13.Controls.Add(Label296, 3, 1)
        TableLayoutPanel13.Controls.Add(Label297, 3, 2)
        TableLayoutPanel13.Controls.Add(Label298, 3, 3)
        TableLayoutPanel13.Controls.Add(Label299, 3, 4)
        TableLayoutPanel13.Controls.Add(Label300, 3, 5)
        TableLayoutPanel13.Controls.Add(Label301, 3, 6)
        TableLayoutPanel13.Controls.Add(nudTxDaBiasV, 1, 1)
        TableLayoutPanel13.Controls.Add(nudTxDaBiasH, 2, 1)
        TableLayoutPanel13.Controls.Add(nudTxDaCascadeBiasV, 1, 2)
        TableLayoutPanel13.Controls.Add(nudTxDaCascadeBiasH, 2, 2)
        TableLayoutPanel13.Controls.Add(nudTxDaInputCapTuneV, 1, 4)
        TableLayoutPanel13.Controls.Add(nudTxDaInputCapTuneH, 2, 4)
        TableLayoutPanel13.Controls.Add(nudTxDaInterCapTuneV, 1, 5)
        TableLayoutPanel13.Controls.Add(nudTxDaInterCapTuneH, 2, 5)
        TableLayoutPanel13.Controls.Add(chkLblTxDaBandgapSelV, 1, 3)
        TableLayoutPanel13.Controls.Add(chkLblTxDaBandgapSelH, 2, 3)
        TableLayoutPanel13.Controls.Add(chkLblTxDaInputResEnV, 1, 6)
        TableLayoutPanel13.Controls.Add(chkLblTxDaInputResEnH, 2, 6)
        TableLayoutPanel13.Dock = System.Windows.Forms.DockStyle.Fill
        TableLayoutPanel13.Location = New System.Drawing.Point(0, 0)
        TableLayoutPanel13.Name = "TableLayoutPanel13"
        TableLayoutPanel13.RowCount = 7
        TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        TableLayoutPanel13.Size = New System.Drawing.Size(184, 48)
        TableLayoutPanel13.TabIndex = 7
        '
        'Label103
        '
        Label103.Anchor = System.Windows.Forms.AnchorStyles.None
        Label103.AutoSize = True
        Label103.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label103.Location = New System.Drawing.Point(51, 11)
        Label103.Name = "Label103"
        Label103.Size = New System.Drawing.Size(39, 13)
        Label103.TabIndex = 0
        Label103.Text = "Name"
        Label103.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label104
        '
        Label104.Anchor = System.Windows.Forms.AnchorStyles.None
        Label104.AutoSize = True
        Label104.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label104.Location = New System.Drawing.Point(262, 11)
        Label104.Name = "Label104"
        Label104.Size = New System.Drawing.Size(64, 13)
        Label104.TabIndex = 1
        Label104.Text = "Horizontal"
        Label104.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label173
        '
        Label173.Anchor = System.Windows.Forms.AnchorStyles.Left
        Label173.AutoSize = True
        Label173.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label173.Location = New System.Drawing.Point(350, 11)
        Label173.Name = "Label173"
        Label173.Size = New System.Drawing.Size(1, 13)
        Label173.TabIndex = 2
        Label173.Text = "Description"
        Label173.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label271
        '
        Label271.Anchor = System.Windows.Forms.AnchorStyles.None
        Label271.AutoSize = True
        Label271.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label271.Location = New System.Drawing.Point(166, 11)
        Label271.Name = "Label271"
        Label271.Size = New System.Drawing.Size(50, 13)
        Label271.TabIndex = 3
        Label271.Text = "Vertical"
        Label271.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label272
        '
        Label272.Anchor = System.Windows.Forms.AnchorStyles.None
        Label272.AutoSize = True
        Label272.Location = New System.Drawing.Point(39, 36)
        Label272.Name = "Label272"
        Label272.Size = New System.Drawing.Size(62, 1)
        Label272.TabIndex = 4
        Label272.Text = "TX DA Bias"
        '
        'Label285
        '
        Label285.Anchor = System.Windows.Forms.AnchorStyles.None
        Label285.AutoSize = True
        Label285.Location = New System.Drawing.Point(28, 42)
        Label285.Name = "Label285"
        Label285.Size = New System.Drawing.Size(85, 1)
        Label285.TabIndex = 6
        Label285.Text = "TX DA Bandgap"
        '
        'Label292
        '
        Label292.Anchor = System.Windows.Forms.AnchorStyles.None
        Label292.AutoSize = True
        Label292.Location = New System.Drawing.Point(18, 45)
        Label292.Name = "Label292"
        Label292.Size = New System.Drawing.Size(104, 1)
        Label292.TabIndex = 7
        Label292.Text = "TX DA Input C Tune"
        '
        'Label293
        '
        Label293.Anchor = System.Windows.Forms.AnchorStyles.None
        Label293.AutoSize = True
        Label293.Location = New System.Drawing.Point(17, 39)
        Label293.Name = "Label293"
        Label293.Size = New System.Drawing.Size(107, 1)
        Label293.TabIndex = 5
        Label293.Text = "TX DA Cascade Bias"
        '
        'Label294
        '
        Label294.Anchor = System.Windows.Forms.AnchorStyles.None
        Label294.AutoSize = True
        Label294.Location = New System.Drawing.Point(20, 48)
        Label294.Name = "Label294"
        Label294.Size = New System.Drawing.Size(100, 1)
        Label294.TabIndex = 8
        Label294.Text = "TX PA Inter C Tune"
        '
        'Label295
        '
        Label295.Anchor = System.Windows.Forms.AnchorStyles.None
        Label295.AutoSize = True
        Label295.Location = New System.Drawing.Point(18, 51)
        Label295.Name = "Label295"
        Label295.Size = New System.Drawing.Size(105, 1)
        Label295.TabIndex = 9
        Label295.Text = "TX DA Input R Tune"
        '
        'Label296
        '
        Label296.Anchor = System.Windows.Forms.AnchorStyles.Left
        Label296.AutoSize = True
        Label296.Location = New System.Drawing.Point(350, 36)
        Label296.Name = "Label296"
        Label296.Size = New System.Drawing.Size(1, 1)
        Label296.TabIndex = 12
        Label296.Text = "Transmit DA core bias"
        '
        'Label297
        '
        Label297.Anchor = System.Windows.Forms.AnchorStyles.Left
        Label297.AutoSize = True
        Label297.Location = New System.Drawing.Point(350, 39)
        Label297.Name = "Label297"
        Label297.Size = New System.Drawing.Size(1, 1)
        Label297.TabIndex = 13
        Label297.Text = "Transmit DA cascase bias"
        '
        'Label298
        '
        Label298.Anchor = System.Windows.Forms.AnchorStyles.Left
        Label298.AutoSize = True
        Label298.Location = New System.Drawing.Point(350, 42)
        Label298.Name = "Label298"
        Label298.Size = New System.Drawing.Size(1, 1)
        Label298.TabIndex = 14
        Label298.Text = "Transmit DA bandgap select"
        '
        'Label299
        '
        Label299.Anchor = System.Windows.Forms.AnchorStyles.Left
        Label299.AutoSize = True
        Label299.Location = New System.Drawing.Point(350, 45)
        Label299.Name = "Label299"
        Label299.Size = New System.Drawing.Size(1, 1)
        Label299.TabIndex = 15
        Label299.Text = "Transmit DA Input capacitor tuning"
        '
        'Label300
        '
        Label300.Anchor = System.Windows.Forms.AnchorStyles.Left
        Label300.AutoSize = True
        Label300.Location = New System.Drawing.Point(350, 48)
        Label300.Name = "Label300"
        Label300.Size = New System.Drawing.Size(1, 1)
        Label300.TabIndex = 16
        Label300.Text = "Transmit DA inter-stage capacitor tuning"
        '
        'Label301
        '
        Label301.Anchor = System.Windows.Forms.AnchorStyles.Left
        Label301.AutoSize = True
        Label301.Location = New System.Drawing.Point(350, 51)
        Label301.Name = "Label301"
        Label301.Size = New System.Drawing.Size(1, 1)
        Label301.TabIndex = 17
        Label301.Text = "Transmit DA input resistor tuning"
        '
        'nudTxDaBiasV
        '
        nudTxDaBiasV.Anchor = System.Windows.Forms.AnchorStyles.None
        nudTxDaBiasV.Location = New System.Drawing.Point(161, 39)
        nudTxDaBiasV.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        nudTxDaBiasV.MinimumSize = New System.Drawing.Size(60, 0)
        nudTxDaBiasV.Name = "nudTxDaBiasV"
        nudTxDaBiasV.Size = New System.Drawing.Size(60, 20)
        nudTxDaBiasV.TabIndex = 20
        nudTxDaBiasV.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'nudTxDaBiasH
        '
        nudTxDaBiasH.Anchor = System.Windows.Forms.AnchorStyles.None
        nudTxDaBiasH.Location = New System.Drawing.Point(264, 39)
        nudTxDaBiasH.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        nudTxDaBiasH.MinimumSize = New System.Drawing.Size(60, 0)
        nudTxDaBiasH.Name = "nudTxDaBiasH"
        nudTxDaBiasH.Size = New System.Drawing.Size(60, 20)
        nudTxDaBiasH.TabIndex = 21
        nudTxDaBiasH.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'nudTxDaCascadeBiasV
        '
        nudTxDaCascadeBiasV.Anchor = System.Windows.Forms.AnchorStyles.None
        nudTxDaCascadeBiasV.Location = New System.Drawing.Point(161, 42)
        nudTxDaCascadeBiasV.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        nudTxDaCascadeBiasV.MinimumSize = New System.Drawing.Size(60, 0)
        nudTxDaCascadeBiasV.Name = "nudTxDaCascadeBiasV"
        nudTxDaCascadeBiasV.Size = New System.Drawing.Size(60, 20)
        nudTxDaCascadeBiasV.TabIndex = 22
        nudTxDaCascadeBiasV.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'nudTxDaCascadeBiasH
        '
        nudTxDaCascadeBiasH.Anchor = System.Windows.Forms.AnchorStyles.None
        nudTxDaCascadeBiasH.Location = New System.Drawing.Point(264, 42)
        nudTxDaCascadeBiasH.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        nudTxDaCascadeBiasH.MinimumSize = New System.Drawing.Size(60, 0)
        nudTxDaCascadeBiasH.Name = "nudTxDaCascadeBiasH"
        nudTxDaCascadeBiasH.Size = New System.Drawing.Size(60, 20)
        nudTxDaCascadeBiasH.TabIndex = 23
        nudTxDaCascadeBiasH.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'nudTxDaInputCapTuneV
        '
        nudTxDaInputCapTuneV.Anchor = System.Windows.Forms.AnchorStyles.None
        nudTxDaInputCapTuneV.Location = New System.Drawing.Point(161, 48)
        nudTxDaInputCapTuneV.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        nudTxDaInputCapTuneV.MinimumSize = New System.Drawing.Size(60, 0)
        nudTxDaInputCapTuneV.Name = "nudTxDaInputCapTuneV"
        nudTxDaInputCapTuneV.Size = New System.Drawing.Size(60, 20)
        nudTxDaInputCapTuneV.TabIndex = 24
        nudTxDaInputCapTuneV.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'nudTxDaInputCapTuneH
        '
        nudTxDaInputCapTuneH.Anchor = System.Windows.Forms.AnchorStyles.None
        nudTxDaInputCapTuneH.Location = New System.Drawing.Point(264, 48)
        nudTxDaInputCapTuneH.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        nudTxDaInputCapTuneH.MinimumSize = New System.Drawing.Size(60, 0)
        nudTxDaInputCapTuneH.Name = "nudTxDaInputCapTuneH"
        nudTxDaInputCapTuneH.Size = New System.Drawing.Size(60, 20)
        nudTxDaInputCapTuneH.TabIndex = 25
        nudTxDaInputCapTuneH.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'nudTxDaInterCapTuneV
        '
        nudTxDaInterCapTuneV.Anchor = System.Windows.Forms.AnchorStyles.None
        nudTxDaInterCapTuneV.Location = New System.Drawing.Point(161, 51)
        nudTxDaInterCapTuneV.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        nudTxDaInterCapTuneV.MinimumSize = New System.Drawing.Size(60, 0)
        nudTxDaInterCapTuneV.Name = "nudTxDaInterCapTuneV"
        nudTxDaInterCapTuneV.Size = New System.Drawing.Size(60, 20)
        nudTxDaInterCapTuneV.TabIndex = 26
        nudTxDaInterCapTuneV.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'nudTxDaInterCapTuneH
        '
        nudTxDaInterCapTuneH.Anchor = System.Windows.Forms.AnchorStyles.None
        nudTxDaInterCapTuneH.Location = New System.Drawing.Point(264, 51)
        nudTxDaInterCapTuneH.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        nudTxDaInterCapTuneH.MinimumSize = New System.Drawing.Size(60, 0)
        nudTxDaInterCapTuneH.Name = "nudTxDaInterCapTuneH"
        nudTxDaInterCapTuneH.Size = New System.Drawing.Size(60, 20)
        nudTxDaInterCapTuneH.TabIndex = 27
        nudTxDaInterCapTuneH.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'chkLblTxDaBandgapSelV
        '
        chkLblTxDaBandgapSelV.Anchor = System.Windows.Forms.AnchorStyles.None
        chkLblTxDaBandgapSelV.Checked = False
        chkLblTxDaBandgapSelV.Location = New System.Drawing.Point(157, 45)
        chkLblTxDaBandgapSelV.MinimumSize = New System.Drawing.Size(50, 30)
        chkLblTxDaBandgapSelV.Name = "chkLblTxDaBandgapSelV"
        chkLblTxDaBandgapSelV.SeparateLabel = True
        chkLblTxDaBandgapSelV.Size = New System.Drawing.Size(67, 30)
        chkLblTxDaBandgapSelV.TabIndex = 28
        chkLblTxDaBandgapSelV.TextCheckbox = ""
        chkLblTxDaBandgapSelV.TextChecked = "PTAT²"
        chkLblTxDaBandgapSelV.TextUnchecked = "PTAT"
        chkLblTxDaBandgapSelV.ToolTipCheckBoxHint = ""
        '
        'chkLblTxDaBandgapSelH
        '
        chkLblTxDaBandgapSelH.Anchor = System.Windows.Forms.AnchorStyles.None
        chkLblTxDaBandgapSelH.Checked = False
        chkLblTxDaBandgapSelH.Location = New System.Drawing.Point(263, 45)
        chkLblTxDaBandgapSelH.MinimumSize = New System.Drawing.Size(50, 30)
        chkLblTxDaBandgapSelH.Name = "chkLblTxDaBandgapSelH"
        chkLblTxDaBandgapSelH.SeparateLabel = True
        chkLblTxDaBandgapSelH.Size = New System.Drawing.Size(62, 30)
        chkLblTxDaBandgapSelH.TabIndex = 29
        chkLblTxDaBandgapSelH.TextCheckbox = ""
        chkLblTxDaBandgapSelH.TextChecked = "PTAT²"
        chkLblTxDaBandgapSelH.TextUnchecked = "PTAT"
        chkLblTxDaBandgapSelH.ToolTipCheckBoxHint = ""
        '
        'chkLblTxDaInputResEnV
        '
        chkLblTxDaInputResEnV.Anchor = System.Windows.Forms.AnchorStyles.None
        chkLblTxDaInputResEnV.Checked = False
        chkLblTxDaInputResEnV.Location = New System.Drawing.Point(157, 54)
        chkLblTxDaInputResEnV.MinimumSize = New System.Drawing.Size(50, 30)
        chkLblTxDaInputResEnV.Name = "chkLblTxDaInputResEnV"
        chkLblTxDaInputResEnV.SeparateLabel = True
        chkLblTxDaInputResEnV.Size = New System.Drawing.Size(67, 30)
        chkLblTxDaInputResEnV.TabIndex = 30
        chkLblTxDaInputResEnV.TextCheckbox = ""
        chkLblTxDaInputResEnV.TextChecked = "Enabled"
        chkLblTxDaInputResEnV.TextUnchecked = "Disabled"
        chkLblTxDaInputResEnV.ToolTipCheckBoxHint = ""
        '
        'chkLblTxDaInputResEnH
        '
        chkLblTxDaInputResEnH.Anchor = System.Windows.Forms.AnchorStyles.None
        chkLblTxDaInputResEnH.Checked = False
        chkLblTxDaInputResEnH.Location = New System.Drawing.Point(263, 54)
        chkLblTxDaInputResEnH.MinimumSize = New System.Drawing.Size(50, 30)
        chkLblTxDaInputResEnH.Name = "chkLblTxDaInputResEnH"
        chkLblTxDaInputResEnH.SeparateLabel = True
        chkLblTxDaInputResEnH.Size = New System.Drawing.Size(62, 30)
        chkLblTxDaInputResEnH.TabIndex = 31
        chkLblTxDaInputResEnH.TextCheckbox = ""
        chkLblTxDaInputResEnH.TextChecked = "Enabled"
        chkLblTxDaInputResEnH.TextUnchecked = "Disabled"
        chkLblTxDaInputResEnH.ToolTipCheckBoxHint = ""
        '
        'TabPage7
        '
        TabPage7.Controls.Add(Me.TableLayoutPanel6)
        TabPage7.Location = New System.Drawing.Point(4, 22)
        TabPage7.Name = "TabPage7"
        TabPage7.Size = New System.Drawing.Size(184, 48)
        TabPage7.TabIndex = 2
        TabPage7.Text = "TX PS/VGA"
        TabPage7.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel6
        '
        TableLayoutPanel6.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetDouble
        TableLayoutPanel6.ColumnCount = 4
        TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 135.0!))
        TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        TableLayoutPanel6.Controls.Add(Label315, 3, 4)
        TableLayoutPanel6.Controls.Add(chkLblTxVga2PtatSelH, 2, 4)
        TableLayoutPanel6.Controls.Add(chkLblTxVga2PtatSelV, 1, 4)
        TableLayoutPanel6.Controls.Add(Label10, 0, 0)
        TableLayoutPanel6.Controls.Add(Label39, 2, 0)
        TableLayoutPanel6.Controls.Add(Label40, 3, 0)
        TableLayoutPanel6.Controls.Add(Label287, 1, 0)
        TableLayoutPanel6.Controls.Add(Label302, 0, 1)
        TableLayoutPanel6.Controls.Add(Label306, 0, 5)
        TableLayoutPanel6.Controls.Add(Label307, 0, 6)
        TableLayoutPanel6.Controls.Add(Label308, 3, 1)
        TableLayoutPanel6.Controls.Add(Label312, 3, 5)
        TableLayoutPanel6.Controls.Add(Label313, 3, 6)
        TableLayoutPanel6.Controls.Add(nudTxVga1BiasV, 1, 1)
        TableLayoutPanel6.Controls.Add(nudTxVga1BiasH, 2, 1)
        TableLayoutPanel6.Controls.Add(nudTxPsBiasV, 1, 5)
        TableLayoutPanel6.Controls.Add(nudTxPsBiasH, 2, 5)
        TableLayoutPanel6.Controls.Add(Label303, 0, 2)
        TableLayoutPanel6.Controls.Add(Label310, 3, 2)
        TableLayoutPanel6.Controls.Add(nudTxVga2BiasV, 1, 3)
        TableLayoutPanel6.Controls.Add(nudTxVga2BiasH, 2, 3)
        TableLayoutPanel6.Controls.Add(chkLblTxVga1PtatSelH, 2, 2)
        TableLayoutPanel6.Controls.Add(Label305, 0, 3)
        TableLayoutPanel6.Controls.Add(Label309, 3, 3)
        TableLayoutPanel6.Controls.Add(chkLblTxVga1PtatSelV, 1, 2)
        TableLayoutPanel6.Controls.Add(Label304, 0, 4)
        TableLayoutPanel6.Controls.Add(chkLblTxPsPtatSelV, 1, 6)
        TableLayoutPanel6.Controls.Add(chkLblTxPsPtatSelH, 2, 6)
        TableLayoutPanel6.Dock = System.Windows.Forms.DockStyle.Fill
        TableLayoutPanel6.Location = New System.Drawing.Point(0, 0)
        TableLayoutPanel6.Name = "TableLayoutPanel6"
        TableLayoutPanel6.RowCount = 7
        TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        TableLayoutPanel6.Size = New System.Drawing.Size(184, 48)
        TableLayoutPanel6.TabIndex = 8
        '
        'Label315
        '
        Label315.Anchor = System.Windows.Forms.AnchorStyles.Left
        Label315.AutoSize = True
        Label315.Location = New System.Drawing.Point(350, 45)
        Label315.Name = "Label315"
        Label315.Size = New System.Drawing.Size(1, 1)
        Label315.TabIndex = 37
        Label315.Text = "Transmit VGA2 PTAT / PTAT²  select"
        '
        'chkLblTxVga2PtatSelH
        '
        chkLblTxVga2PtatSelH.Anchor = System.Windows.Forms.AnchorStyles.None
        chkLblTxVga2PtatSelH.Checked = False
        chkLblTxVga2PtatSelH.Location = New System.Drawing.Point(263, 48)
        chkLblTxVga2PtatSelH.MinimumSize = New System.Drawing.Size(50, 30)
        chkLblTxVga2PtatSelH.Name = "chkLblTxVga2PtatSelH"
        chkLblTxVga2PtatSelH.SeparateLabel = True
        chkLblTxVga2PtatSelH.Size = New System.Drawing.Size(62, 30)
        chkLblTxVga2PtatSelH.TabIndex = 33
        chkLblTxVga2PtatSelH.TextCheckbox = ""
        chkLblTxVga2PtatSelH.TextChecked = "PTAT²"
        chkLblTxVga2PtatSelH.TextUnchecked = "PTAT"
        chkLblTxVga2PtatSelH.ToolTipCheckBoxHint = ""
        '
        'chkLblTxVga2PtatSelV
        '
        chkLblTxVga2PtatSelV.Anchor = System.Windows.Forms.AnchorStyles.None
        chkLblTxVga2PtatSelV.Checked = False
        chkLblTxVga2PtatSelV.Location = New System.Drawing.Point(157, 48)
        chkLblTxVga2PtatSelV.MinimumSize = New System.Drawing.Size(50, 30)
        chkLblTxVga2PtatSelV.Name = "chkLblTxVga2PtatSelV"
        chkLblTxVga2PtatSelV.SeparateLabel = True
        chkLblTxVga2PtatSelV.Size = New System.Drawing.Size(67, 30)
        chkLblTxVga2PtatSelV.TabIndex = 32
        chkLblTxVga2PtatSelV.TextCheckbox = ""
        chkLblTxVga2PtatSelV.TextChecked = "PTAT²"
        chkLblTxVga2PtatSelV.TextUnchecked = "PTAT"
        chkLblTxVga2PtatSelV.ToolTipCheckBoxHint = ""
        '
        'Label10
        '
        Label10.Anchor = System.Windows.Forms.AnchorStyles.None
        Label10.AutoSize = True
        Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label10.Location = New System.Drawing.Point(51, 11)
        Label10.Name = "Label10"
        Label10.Size = New System.Drawing.Size(39, 13)
        Label10.TabIndex = 0
        Label10.Text = "Name"
        Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label39
        '
        Label39.Anchor = System.Windows.Forms.AnchorStyles.None
        Label39.AutoSize = True
        Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label39.Location = New System.Drawing.Point(262, 11)
        Label39.Name = "Label39"
        Label39.Size = New System.Drawing.Size(64, 13)
        Label39.TabIndex = 1
        Label39.Text = "Horizontal"
        Label39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label40
        '
        Label40.Anchor = System.Windows.Forms.AnchorStyles.Left
        Label40.AutoSize = True
        Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label40.Location = New System.Drawing.Point(350, 11)
        Label40.Name = "Label40"
        Label40.Size = New System.Drawing.Size(1, 13)
        Label40.TabIndex = 2
        Label40.Text = "Description"
        Label40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label287
        '
        Label287.Anchor = System.Windows.Forms.AnchorStyles.None
        Label287.AutoSize = True
        Label287.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label287.Location = New System.Drawing.Point(166, 11)
        Label287.Name = "Label287"
        Label287.Size = New System.Drawing.Size(50, 13)
        Label287.TabIndex = 3
        Label287.Text = "Vertical"
        Label287.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label302
        '
        Label302.Anchor = System.Windows.Forms.AnchorStyles.None
        Label302.AutoSize = True
        Label302.Location = New System.Drawing.Point(33, 36)
        Label302.Name = "Label302"
        Label302.Size = New System.Drawing.Size(75, 1)
        Label302.TabIndex = 4
        Label302.Text = "TX VGA1 Bias"
        '
        'Label306
        '
        Label306.Anchor = System.Windows.Forms.AnchorStyles.None
        Label306.AutoSize = True
        Label306.Location = New System.Drawing.Point(40, 48)
        Label306.Name = "Label306"
        Label306.Size = New System.Drawing.Size(61, 1)
        Label306.TabIndex = 8
        Label306.Text = "TX PS Bias"
        '
        'Label307
        '
        Label307.Anchor = System.Windows.Forms.AnchorStyles.None
        Label307.AutoSize = True
        Label307.Location = New System.Drawing.Point(36, 51)
        Label307.Name = "Label307"
        Label307.Size = New System.Drawing.Size(69, 1)
        Label307.TabIndex = 9
        Label307.Text = "TX PS PTAT"
        '
        'Label308
        '
        Label308.Anchor = System.Windows.Forms.AnchorStyles.Left
        Label308.AutoSize = True
        Label308.Location = New System.Drawing.Point(350, 36)
        Label308.Name = "Label308"
        Label308.Size = New System.Drawing.Size(1, 1)
        Label308.TabIndex = 12
        Label308.Text = "Transmit VGA1 bias"
        '
        'Label312
        '
        Label312.Anchor = System.Windows.Forms.AnchorStyles.Left
        Label312.AutoSize = True
        Label312.Location = New System.Drawing.Point(350, 48)
        Label312.Name = "Label312"
        Label312.Size = New System.Drawing.Size(1, 1)
        Label312.TabIndex = 16
        Label312.Text = "Transmit PS bias"
        '
        'Label313
        '
        Label313.Anchor = System.Windows.Forms.AnchorStyles.Left
        Label313.AutoSize = True
        Label313.Location = New System.Drawing.Point(350, 51)
        Label313.Name = "Label313"
        Label313.Size = New System.Drawing.Size(1, 1)
        Label313.TabIndex = 17
        Label313.Text = "Transmit PS PTAT / PTAT²  select"
        '
        'nudTxVga1BiasV
        '
        nudTxVga1BiasV.Anchor = System.Windows.Forms.AnchorStyles.None
        nudTxVga1BiasV.Location = New System.Drawing.Point(161, 39)
        nudTxVga1BiasV.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        nudTxVga1BiasV.MinimumSize = New System.Drawing.Size(60, 0)
        nudTxVga1BiasV.Name = "nudTxVga1BiasV"
        nudTxVga1BiasV.Size = New System.Drawing.Size(60, 20)
        nudTxVga1BiasV.TabIndex = 20
        nudTxVga1BiasV.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'nudTxVga1BiasH
        '
        nudTxVga1BiasH.Anchor = System.Windows.Forms.AnchorStyles.None
        nudTxVga1BiasH.Location = New System.Drawing.Point(264, 39)
        nudTxVga1BiasH.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        nudTxVga1BiasH.MinimumSize = New System.Drawing.Size(60, 0)
        nudTxVga1BiasH.Name = "nudTxVga1BiasH"
        nudTxVga1BiasH.Size = New System.Drawing.Size(60, 20)
        nudTxVga1BiasH.TabIndex = 21
        nudTxVga1BiasH.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'nudTxPsBiasV
        '
        nudTxPsBiasV.Anchor = System.Windows.Forms.AnchorStyles.None
        nudTxPsBiasV.Location = New System.Drawing.Point(161, 51)
        nudTxPsBiasV.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        nudTxPsBiasV.MinimumSize = New System.Drawing.Size(60, 0)
        nudTxPsBiasV.Name = "nudTxPsBiasV"
        nudTxPsBiasV.Size = New System.Drawing.Size(60, 20)
        nudTxPsBiasV.TabIndex = 26
        nudTxPsBiasV.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'nudTxPsBiasH
        '
        nudTxPsBiasH.Anchor = System.Windows.Forms.AnchorStyles.None
        nudTxPsBiasH.Location = New System.Drawing.Point(264, 51)
        nudTxPsBiasH.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        nudTxPsBiasH.MinimumSize = New System.Drawing.Size(60, 0)
        nudTxPsBiasH.Name = "nudTxPsBiasH"
        nudTxPsBiasH.Size = New System.Drawing.Size(60, 20)
        nudTxPsBiasH.TabIndex = 27
        nudTxPsBiasH.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label303
        '
        Label303.Anchor = System.Windows.Forms.AnchorStyles.None
        Label303.AutoSize = True
        Label303.Location = New System.Drawing.Point(29, 39)
        Label303.Name = "Label303"
        Label303.Size = New System.Drawing.Size(83, 1)
        Label303.TabIndex = 6
        Label303.Text = "TX VGA1 PTAT"
        '
        'Label310
        '
        Label310.Anchor = System.Windows.Forms.AnchorStyles.Left
        Label310.AutoSize = True
        Label310.Location = New System.Drawing.Point(350, 39)
        Label310.Name = "Label310"
        Label310.Size = New System.Drawing.Size(1, 1)
        Label310.TabIndex = 14
        Label310.Text = "Transmit VGA1 PTAT / PTAT²  select"
        '
        'nudTxVga2BiasV
        '
        nudTxVga2BiasV.Anchor = System.Windows.Forms.AnchorStyles.None
        nudTxVga2BiasV.Location = New System.Drawing.Point(161, 45)
        nudTxVga2BiasV.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        nudTxVga2BiasV.MinimumSize = New System.Drawing.Size(60, 0)
        nudTxVga2BiasV.Name = "nudTxVga2BiasV"
        nudTxVga2BiasV.Size = New System.Drawing.Size(60, 20)
        nudTxVga2BiasV.TabIndex = 22
        nudTxVga2BiasV.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'nudTxVga2BiasH
        '
        nudTxVga2BiasH.Anchor = System.Windows.Forms.AnchorStyles.None
        nudTxVga2BiasH.Location = New System.Drawing.Point(264, 45)
        nudTxVga2BiasH.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        nudTxVga2BiasH.MinimumSize = New System.Drawing.Size(60, 0)
        nudTxVga2BiasH.Name = "nudTxVga2BiasH"
        nudTxVga2BiasH.Size = New System.Drawing.Size(60, 20)
        nudTxVga2BiasH.TabIndex = 23
        nudTxVga2BiasH.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'chkLblTxVga1PtatSelH
        '
        chkLblTxVga1PtatSelH.Anchor = System.Windows.Forms.AnchorStyles.None
        chkLblTxVga1PtatSelH.Checked = False
        chkLblTxVga1PtatSelH.Location = New System.Drawing.Point(263, 42)
        chkLblTxVga1PtatSelH.MinimumSize = New System.Drawing.Size(50, 30)
        chkLblTxVga1PtatSelH.Name = "chkLblTxVga1PtatSelH"
        chkLblTxVga1PtatSelH.SeparateLabel = True
        chkLblTxVga1PtatSelH.Size = New System.Drawing.Size(62, 30)
        chkLblTxVga1PtatSelH.TabIndex = 29
        chkLblTxVga1PtatSelH.TextCheckbox = ""
        chkLblTxVga1PtatSelH.TextChecked = "PTAT²"
        chkLblTxVga1PtatSelH.TextUnchecked = "PTAT"
        chkLblTxVga1PtatSelH.ToolTipCheckBoxHint = ""
        '
        'Label305
        '
        Label305.Anchor = System.Windows.Forms.AnchorStyles.None
        Label305.AutoSize = True
        Label305.Location = New System.Drawing.Point(33, 42)
        Label305.Name = "Label305"
        Label305.Size = New System.Drawing.Size(75, 1)
        Label305.TabIndex = 5
        Label305.Text = "TX VGA2 Bias"
        '
        'Label309
        '
        Label309.Anchor = System.Windows.Forms.AnchorStyles.Left
        Label309.AutoSize = True
        Label309.Location = New System.Drawing.Point(350, 42)
        Label309.Name = "Label309"
        Label309.Size = New System.Drawing.Size(1, 1)
        Label309.TabIndex = 13
        Label309.Text = "Transmit VGA2 bias"
        '
        'chkLblTxVga1PtatSelV
        '
        chkLblTxVga1PtatSelV.Anchor = System.Windows.Forms.AnchorStyles.None
        chkLblTxVga1PtatSelV.Checked = False
        chkLblTxVga1PtatSelV.Location = New System.Drawing.Point(157, 42)
        chkLblTxVga1PtatSelV.MinimumSize = New System.Drawing.Size(50, 30)
        chkLblTxVga1PtatSelV.Name = "chkLblTxVga1PtatSelV"
        chkLblTxVga1PtatSelV.SeparateLabel = True
        chkLblTxVga1PtatSelV.Size = New System.Drawing.Size(67, 30)
        chkLblTxVga1PtatSelV.TabIndex = 28
        chkLblTxVga1PtatSelV.TextCheckbox = ""
        chkLblTxVga1PtatSelV.TextChecked = "PTAT²"
        chkLblTxVga1PtatSelV.TextUnchecked = "PTAT"
        chkLblTxVga1PtatSelV.ToolTipCheckBoxHint = ""
        '
        'Label304
        '
        Label304.Anchor = System.Windows.Forms.AnchorStyles.None
        Label304.AutoSize = True
        Label304.Location = New System.Drawing.Point(29, 45)
        Label304.Name = "Label304"
        Label304.Size = New System.Drawing.Size(83, 1)
        Label304.TabIndex = 7
        Label304.Text = "TX VGA2 PTAT"
        '
        'chkLblTxPsPtatSelV
        '
        chkLblTxPsPtatSelV.Anchor = System.Windows.Forms.AnchorStyles.None
        chkLblTxPsPtatSelV.Checked = False
        chkLblTxPsPtatSelV.Location = New System.Drawing.Point(157, 54)
        chkLblTxPsPtatSelV.MinimumSize = New System.Drawing.Size(50, 30)
        chkLblTxPsPtatSelV.Name = "chkLblTxPsPtatSelV"
        chkLblTxPsPtatSelV.SeparateLabel = True
        chkLblTxPsPtatSelV.Size = New System.Drawing.Size(67, 30)
        chkLblTxPsPtatSelV.TabIndex = 34
        chkLblTxPsPtatSelV.TextCheckbox = ""
        chkLblTxPsPtatSelV.TextChecked = "PTAT²"
        chkLblTxPsPtatSelV.TextUnchecked = "PTAT"
        chkLblTxPsPtatSelV.ToolTipCheckBoxHint = ""
        '
        'chkLblTxPsPtatSelH
        '
        chkLblTxPsPtatSelH.Anchor = System.Windows.Forms.AnchorStyles.None
        chkLblTxPsPtatSelH.Checked = False
        chkLblTxPsPtatSelH.Location = New System.Drawing.Point(263, 54)
        chkLblTxPsPtatSelH.MinimumSize = New System.Drawing.Size(50, 30)
        chkLblTxPsPtatSelH.Name = "chkLblTxPsPtatSelH"
        chkLblTxPsPtatSelH.SeparateLabel = True
        chkLblTxPsPtatSelH.Size = New System.Drawing.Size(62, 30)
        chkLblTxPsPtatSelH.TabIndex = 35
        chkLblTxPsPtatSelH.TextCheckbox = ""
        chkLblTxPsPtatSelH.TextChecked = "PTAT²"
        chkLblTxPsPtatSelH.TextUnchecked = "PTAT"
        chkLblTxPsPtatSelH.ToolTipCheckBoxHint = ""
        '
        'tabPageReceive
        '
        tabPageReceive.Controls.Add(Me.TabControlReceive)
        tabPageReceive.Location = New System.Drawing.Point(4, 22)
        tabPageReceive.Name = "tabPageReceive"
        tabPageReceive.Size = New System.Drawing.Size(704, 458)
        tabPageReceive.TabIndex = 11
        tabPageReceive.Text = "Receive"
        tabPageReceive.UseVisualStyleBackColor = True
        '
        'TabControlReceive
        '
        TabControlReceive.Controls.Add(Me.TabPage5)
        TabControlReceive.Controls.Add(Me.TabPage4)
        TabControlReceive.Controls.Add(Me.TabPage13)
        TabControlReceive.Controls.Add(Me.TabPage14)
        TabControlReceive.Dock = System.Windows.Forms.DockStyle.Fill
        TabControlReceive.Location = New System.Drawing.Point(0, 0)
        TabControlReceive.Name = "TabControlReceive"
        TabControlReceive.SelectedIndex = 0
        TabControlReceive.Size = New System.Drawing.Size(704, 458)
        TabControlReceive.TabIndex = 0
        '
        'TabPage5
        '
        TabPage5.Controls.Add(Me.TableLayoutPanel40)
        TabPage5.Location = New System.Drawing.Point(4, 22)
        TabPage5.Name = "TabPage5"
        TabPage5.Size = New System.Drawing.Size(696, 432)
        TabPage5.TabIndex = 0
        TabPage5.Text = "RX Operation"
        TabPage5.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel40
        '
        TableLayoutPanel40.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetDouble
        TableLayoutPanel40.ColumnCount = 4
        TableLayoutPanel40.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 80.0!))
        TableLayoutPanel40.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 80.0!))
        TableLayoutPanel40.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        TableLayoutPanel40.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        TableLayoutPanel40.Controls.Add(chkLblRxGainModeV4, 1, 10)
        TableLayoutPanel40.Controls.Add(chkLblRxGainModeV3, 1, 9)
        TableLayoutPanel40.Controls.Add(chkLblRxGainModeV2, 1, 8)
        TableLayoutPanel40.Controls.Add(chkLblRxGainModeV1, 1, 7)
        TableLayoutPanel40.Controls.Add(chkLblRxGainModeH4, 1, 5)
        TableLayoutPanel40.Controls.Add(chkLblRxGainModeH3, 1, 4)
        TableLayoutPanel40.Controls.Add(chkLblRxGainModeH2, 1, 3)
        TableLayoutPanel40.Controls.Add(zalnoriaTrkRxPhaseSetV4, 3, 10)
        TableLayoutPanel40.Controls.Add(zalnoriaTrkRxGainSetV4, 2, 10)
        TableLayoutPanel40.Controls.Add(zalnoriaTrkRxPhaseSetV3, 3, 9)
        TableLayoutPanel40.Controls.Add(zalnoriaTrkRxGainSetV3, 2, 9)
        TableLayoutPanel40.Controls.Add(zalnoriaTrkRxPhaseSetV2, 3, 8)
        TableLayoutPanel40.Controls.Add(zalnoriaTrkRxGainSetV2, 2, 8)
        TableLayoutPanel40.Controls.Add(zalnoriaTrkRxPhaseSetV1, 3, 7)
        TableLayoutPanel40.Controls.Add(zalnoriaTrkRxGainSetV1, 2, 7)
        TableLayoutPanel40.Controls.Add(zalnoriaTrkRxPhaseSetH4, 3, 5)
        TableLayoutPanel40.Controls.Add(zalnoriaTrkRxGainSetH4, 2, 5)
        TableLayoutPanel40.Controls.Add(zalnoriaTrkRxPhaseSetH3, 3, 4)
        TableLayoutPanel40.Controls.Add(zalnoriaTrkRxGainSetH3, 2, 4)
        TableLayoutPanel40.Controls.Add(zalnoriaTrkRxPhaseSetH2, 3, 3)
        TableLayoutPanel40.Controls.Add(zalnoriaTrkRxGainSetH2, 2, 3)
        TableLayoutPanel40.Controls.Add(zalnoriaTrkRxPhaseSetH1, 3, 2)
        TableLayoutPanel40.Controls.Add(cbSyncRxVPhase, 3, 6)
        TableLayoutPanel40.Controls.Add(cbSyncRxVGain, 2, 6)
        TableLayoutPanel40.Controls.Add(cbSyncRxHGain, 2, 1)
        TableLayoutPanel40.Controls.Add(Label163, 0, 10)
        TableLayoutPanel40.Controls.Add(Label164, 0, 9)
        TableLayoutPanel40.Controls.Add(Label165, 0, 8)
        TableLayoutPanel40.Controls.Add(Label166, 0, 7)
        TableLayoutPanel40.Controls.Add(Label167, 0, 5)
        TableLayoutPanel40.Controls.Add(Label168, 0, 4)
        TableLayoutPanel40.Controls.Add(Label169, 0, 3)
        TableLayoutPanel40.Controls.Add(Label170, 3, 0)
        TableLayoutPanel40.Controls.Add(Label171, 0, 2)
        TableLayoutPanel40.Controls.Add(cbSyncRxHPhase, 3, 1)
        TableLayoutPanel40.Controls.Add(zalnoriaTrkRxGainSetH1, 2, 2)
        TableLayoutPanel40.Controls.Add(Label172, 2, 0)
        TableLayoutPanel40.Controls.Add(Label464, 1, 0)
        TableLayoutPanel40.Controls.Add(cbSyncRxHGainStep, 1, 1)
        TableLayoutPanel40.Controls.Add(cbSyncRxVGainStep, 1, 6)
        TableLayoutPanel40.Controls.Add(chkLblRxGainModeH1, 1, 2)
        TableLayoutPanel40.Controls.Add(nudRxGainCorrH, 2, 12)
        TableLayoutPanel40.Controls.Add(nudRxGainCorrV, 2, 13)
        TableLayoutPanel40.Controls.Add(Label465, 0, 12)
        TableLayoutPanel40.Controls.Add(Label466, 0, 13)
        TableLayoutPanel40.Controls.Add(Label467, 2, 11)
        TableLayoutPanel40.Controls.Add(chkRxGainTableEnable, 0, 1)
        TableLayoutPanel40.Controls.Add(Label507, 0, 0)
        TableLayoutPanel40.Controls.Add(TableLayoutPanel21, 3, 11)
        TableLayoutPanel40.Dock = System.Windows.Forms.DockStyle.Fill
        TableLayoutPanel40.Location = New System.Drawing.Point(0, 0)
        TableLayoutPanel40.Margin = New System.Windows.Forms.Padding(0)
        TableLayoutPanel40.Name = "TableLayoutPanel40"
        TableLayoutPanel40.RowCount = 14
        TableLayoutPanel40.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        TableLayoutPanel40.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        TableLayoutPanel40.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        TableLayoutPanel40.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        TableLayoutPanel40.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        TableLayoutPanel40.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        TableLayoutPanel40.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        TableLayoutPanel40.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        TableLayoutPanel40.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        TableLayoutPanel40.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        TableLayoutPanel40.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        TableLayoutPanel40.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 23.0!))
        TableLayoutPanel40.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        TableLayoutPanel40.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        TableLayoutPanel40.Size = New System.Drawing.Size(696, 432)
        TableLayoutPanel40.TabIndex = 5
        '
        'chkLblRxGainModeV4
        '
        chkLblRxGainModeV4.Checked = False
        chkLblRxGainModeV4.Location = New System.Drawing.Point(86, 312)
        chkLblRxGainModeV4.Margin = New System.Windows.Forms.Padding(0, 2, 0, 0)
        chkLblRxGainModeV4.MinimumSize = New System.Drawing.Size(50, 25)
        chkLblRxGainModeV4.Name = "chkLblRxGainModeV4"
        chkLblRxGainModeV4.SeparateLabel = True
        chkLblRxGainModeV4.Size = New System.Drawing.Size(74, 29)
        chkLblRxGainModeV4.TabIndex = 108
        chkLblRxGainModeV4.TextCheckbox = ""
        chkLblRxGainModeV4.TextChecked = "Low Gain"
        chkLblRxGainModeV4.TextUnchecked = "Max Gain"
        chkLblRxGainModeV4.ToolTipCheckBoxHint = ""
        '
        'chkLblRxGainModeV3
        '
        chkLblRxGainModeV3.Checked = False
        chkLblRxGainModeV3.Location = New System.Drawing.Point(86, 278)
        chkLblRxGainModeV3.Margin = New System.Windows.Forms.Padding(0, 2, 0, 0)
        chkLblRxGainModeV3.MinimumSize = New System.Drawing.Size(50, 25)
        chkLblRxGainModeV3.Name = "chkLblRxGainModeV3"
        chkLblRxGainModeV3.SeparateLabel = True
        chkLblRxGainModeV3.Size = New System.Drawing.Size(74, 29)
        chkLblRxGainModeV3.TabIndex = 107
        chkLblRxGainModeV3.TextCheckbox = ""
        chkLblRxGainModeV3.TextChecked = "Low Gain"
        chkLblRxGainModeV3.TextUnchecked = "Max Gain"
        chkLblRxGainModeV3.ToolTipCheckBoxHint = ""
        '
        'chkLblRxGainModeV2
        '
        chkLblRxGainModeV2.Checked = False
        chkLblRxGainModeV2.Location = New System.Drawing.Point(86, 244)
        chkLblRxGainModeV2.Margin = New System.Windows.Forms.Padding(0, 2, 0, 0)
        chkLblRxGainModeV2.MinimumSize = New System.Drawing.Size(50, 25)
        chkLblRxGainModeV2.Name = "chkLblRxGainModeV2"
        chkLblRxGainModeV2.SeparateLabel = True
        chkLblRxGainModeV2.Size = New System.Drawing.Size(74, 29)
        chkLblRxGainModeV2.TabIndex = 106
        chkLblRxGainModeV2.TextCheckbox = ""
        chkLblRxGainModeV2.TextChecked = "Low Gain"
        chkLblRxGainModeV2.TextUnchecked = "Max Gain"
        chkLblRxGainModeV2.ToolTipCheckBoxHint = ""
        '
        'chkLblRxGainModeV1
        '
        chkLblRxGainModeV1.Checked = False
        chkLblRxGainModeV1.Location = New System.Drawing.Point(86, 210)
        chkLblRxGainModeV1.Margin = New System.Windows.Forms.Padding(0, 2, 0, 0)
        chkLblRxGainModeV1.MinimumSize = New System.Drawing.Size(50, 25)
        chkLblRxGainModeV1.Name = "chkLblRxGainModeV1"
        chkLblRxGainModeV1.SeparateLabel = True
        chkLblRxGainModeV1.Size = New System.Drawing.Size(74, 29)
        chkLblRxGainModeV1.TabIndex = 105
        chkLblRxGainModeV1.TextCheckbox = ""
        chkLblRxGainModeV1.TextChecked = "Low Gain"
        chkLblRxGainModeV1.TextUnchecked = "Max Gain"
        chkLblRxGainModeV1.ToolTipCheckBoxHint = ""
        '
        'chkLblRxGainModeH4
        '
        chkLblRxGainModeH4.Checked = False
        chkLblRxGainModeH4.Location = New System.Drawing.Point(86, 153)
        chkLblRxGainModeH4.Margin = New System.Windows.Forms.Padding(0, 2, 0, 0)
        chkLblRxGainModeH4.MinimumSize = New System.Drawing.Size(50, 25)
        chkLblRxGainModeH4.Name = "chkLblRxGainModeH4"
        chkLblRxGainModeH4.SeparateLabel = True
        chkLblRxGainModeH4.Size = New System.Drawing.Size(74, 29)
        chkLblRxGainModeH4.TabIndex = 103
        chkLblRxGainModeH4.TextCheckbox = ""
        chkLblRxGainModeH4.TextChecked = "Low Gain"
        chkLblRxGainModeH4.TextUnchecked = "Max Gain"
        chkLblRxGainModeH4.ToolTipCheckBoxHint = ""
        '
        'chkLblRxGainModeH3
        '
        chkLblRxGainModeH3.Checked = False
        chkLblRxGainModeH3.Location = New System.Drawing.Point(86, 119)
        chkLblRxGainModeH3.Margin = New System.Windows.Forms.Padding(0, 2, 0, 0)
        chkLblRxGainModeH3.MinimumSize = New System.Drawing.Size(50, 25)
        chkLblRxGainModeH3.Name = "chkLblRxGainModeH3"
        chkLblRxGainModeH3.SeparateLabel = True
        chkLblRxGainModeH3.Size = New System.Drawing.Size(74, 29)
        chkLblRxGainModeH3.TabIndex = 102
        chkLblRxGainModeH3.TextCheckbox = ""
        chkLblRxGainModeH3.TextChecked = "Low Gain"
        chkLblRxGainModeH3.TextUnchecked = "Max Gain"
        chkLblRxGainModeH3.ToolTipCheckBoxHint = ""
        '
        'chkLblRxGainModeH2
        '
        chkLblRxGainModeH2.Checked = False
        chkLblRxGainModeH2.Location = New System.Drawing.Point(86, 85)
        chkLblRxGainModeH2.Margin = New System.Windows.Forms.Padding(0, 2, 0, 0)
        chkLblRxGainModeH2.MinimumSize = New System.Drawing.Size(50, 25)
        chkLblRxGainModeH2.Name = "chkLblRxGainModeH2"
        chkLblRxGainModeH2.SeparateLabel = True
        chkLblRxGainModeH2.Size = New System.Drawing.Size(74, 29)
        chkLblRxGainModeH2.TabIndex = 101
        chkLblRxGainModeH2.TextCheckbox = ""
        chkLblRxGainModeH2.TextChecked = "Low Gain"
        chkLblRxGainModeH2.TextUnchecked = "Max Gain"
        chkLblRxGainModeH2.ToolTipCheckBoxHint = ""
        '
        'zalnoriaTrkRxPhaseSetV4
        '
        zalnoriaTrkRxPhaseSetV4.ChangeIncrement = 4
        zalnoriaTrkRxPhaseSetV4.ChangeLarge = 4
        zalnoriaTrkRxPhaseSetV4.ChangeSmall = 1
        zalnoriaTrkRxPhaseSetV4.Dock = System.Windows.Forms.DockStyle.Fill
        zalnoriaTrkRxPhaseSetV4.Location = New System.Drawing.Point(432, 310)
        zalnoriaTrkRxPhaseSetV4.Margin = New System.Windows.Forms.Padding(0)
        zalnoriaTrkRxPhaseSetV4.maxValue = 60
        zalnoriaTrkRxPhaseSetV4.minValue = 0
        zalnoriaTrkRxPhaseSetV4.Name = "zalnoriaTrkRxPhaseSetV4"
        zalnoriaTrkRxPhaseSetV4.OffsetValue = New Decimal(New Integer() {0, 0, 0, 0})
        zalnoriaTrkRxPhaseSetV4.ScaleFactor = New Decimal(New Integer() {1, 0, 0, 0})
        zalnoriaTrkRxPhaseSetV4.Size = New System.Drawing.Size(261, 31)
        zalnoriaTrkRxPhaseSetV4.SkippedValues = Nothing
        zalnoriaTrkRxPhaseSetV4.SkipValues = False
        zalnoriaTrkRxPhaseSetV4.SliderSize = New System.Drawing.Size(10, 20)
        zalnoriaTrkRxPhaseSetV4.TabIndex = 93
        zalnoriaTrkRxPhaseSetV4.textBoxAlignment = System.Windows.Forms.HorizontalAlignment.Center
        zalnoriaTrkRxPhaseSetV4.textBoxForeColor = System.Drawing.Color.Black
        zalnoriaTrkRxPhaseSetV4.textBoxformatString = ""
        zalnoriaTrkRxPhaseSetV4.textBoxName = Nothing
        zalnoriaTrkRxPhaseSetV4.tickInterval = 4
        zalnoriaTrkRxPhaseSetV4.TickOffset = 3
        zalnoriaTrkRxPhaseSetV4.TickThickness = 1.0!
        zalnoriaTrkRxPhaseSetV4.TickWidth = 7
        zalnoriaTrkRxPhaseSetV4.Value = 0
        '
        'zalnoriaTrkRxGainSetV4
        '
        zalnoriaTrkRxGainSetV4.ChangeIncrement = 1
        zalnoriaTrkRxGainSetV4.ChangeLarge = 4
        zalnoriaTrkRxGainSetV4.ChangeSmall = 1
        zalnoriaTrkRxGainSetV4.Dock = System.Windows.Forms.DockStyle.Fill
        zalnoriaTrkRxGainSetV4.Location = New System.Drawing.Point(169, 310)
        zalnoriaTrkRxGainSetV4.Margin = New System.Windows.Forms.Padding(0)
        zalnoriaTrkRxGainSetV4.maxValue = 31
        zalnoriaTrkRxGainSetV4.minValue = 0
        zalnoriaTrkRxGainSetV4.Name = "zalnoriaTrkRxGainSetV4"
        zalnoriaTrkRxGainSetV4.OffsetValue = New Decimal(New Integer() {0, 0, 0, 0})
        zalnoriaTrkRxGainSetV4.ScaleFactor = New Decimal(New Integer() {1, 0, 0, 0})
        zalnoriaTrkRxGainSetV4.Size = New System.Drawing.Size(260, 31)
        zalnoriaTrkRxGainSetV4.SkippedValues = Nothing
        zalnoriaTrkRxGainSetV4.SkipValues = False
        zalnoriaTrkRxGainSetV4.SliderSize = New System.Drawing.Size(10, 20)
        zalnoriaTrkRxGainSetV4.TabIndex = 92
        zalnoriaTrkRxGainSetV4.textBoxAlignment = System.Windows.Forms.HorizontalAlignment.Center
        zalnoriaTrkRxGainSetV4.textBoxForeColor = System.Drawing.Color.Black
        zalnoriaTrkRxGainSetV4.textBoxformatString = ""
        zalnoriaTrkRxGainSetV4.textBoxName = Nothing
        zalnoriaTrkRxGainSetV4.tickInterval = 4
        zalnoriaTrkRxGainSetV4.TickOffset = 3
        zalnoriaTrkRxGainSetV4.TickThickness = 1.0!
        zalnoriaTrkRxGainSetV4.TickWidth = 7
        zalnoriaTrkRxGainSetV4.Value = 0
        '
        'zalnoriaTrkRxPhaseSetV3
        '
        zalnoriaTrkRxPhaseSetV3.ChangeIncrement = 4
        zalnoriaTrkRxPhaseSetV3.ChangeLarge = 4
        zalnoriaTrkRxPhaseSetV3.ChangeSmall = 1
        zalnoriaTrkRxPhaseSetV3.Dock = System.Windows.Forms.DockStyle.Fill
        zalnoriaTrkRxPhaseSetV3.Location = New System.Drawing.Point(432, 276)
        zalnoriaTrkRxPhaseSetV3.Margin = New System.Windows.Forms.Padding(0)
        zalnoriaTrkRxPhaseSetV3.maxValue = 60
        zalnoriaTrkRxPhaseSetV3.minValue = 0
        zalnoriaTrkRxPhaseSetV3.Name = "zalnoriaTrkRxPhaseSetV3"
    End Sub

End Class
