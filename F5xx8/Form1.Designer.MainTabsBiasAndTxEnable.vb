Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Me.TableLayoutPanel35 = New System.Windows.Forms.TableLayoutPanel()
        Me.btnReadPcmData2 = New System.Windows.Forms.Button()
        Me.nudPcmData2 = New System.Windows.Forms.NumericUpDown()
        Me.Label437 = New System.Windows.Forms.Label()
        Me.Label442 = New System.Windows.Forms.Label()
        Me.Label443 = New System.Windows.Forms.Label()
        Me.Label444 = New System.Windows.Forms.Label()
        Me.Label458 = New System.Windows.Forms.Label()
        Me.chkLblPcmStart = New F5xx8.checkBoxWithLabel()
        Me.Label454 = New System.Windows.Forms.Label()
        Me.Label453 = New System.Windows.Forms.Label()
        Me.cmbPcmChSelect = New System.Windows.Forms.ComboBox()
        Me.Label452 = New System.Windows.Forms.Label()
        Me.Label451 = New System.Windows.Forms.Label()
        Me.nudPcmClkDiv = New System.Windows.Forms.NumericUpDown()
        Me.Label436 = New System.Windows.Forms.Label()
        Me.Label426 = New System.Windows.Forms.Label()
        Me.Label448 = New System.Windows.Forms.Label()
        Me.Label449 = New System.Windows.Forms.Label()
        Me.Label450 = New System.Windows.Forms.Label()
        Me.Label455 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel34 = New System.Windows.Forms.TableLayoutPanel()
        Me.btnReadPcmData1 = New System.Windows.Forms.Button()
        Me.nudPcmData1 = New System.Windows.Forms.NumericUpDown()
        Me.tabPageLog = New System.Windows.Forms.TabPage()
        Me.TableLayoutPanel10 = New System.Windows.Forms.TableLayoutPanel()
        Me.btnReadAllBitField = New System.Windows.Forms.Button()
        Me.btnUpdateAllBitField = New System.Windows.Forms.Button()
        Me.btnSaveFieldLog = New System.Windows.Forms.Button()
        Me.btnClearFieldLog = New System.Windows.Forms.Button()
        Me.Label126 = New System.Windows.Forms.Label()
        Me.Label127 = New System.Windows.Forms.Label()
        Me.Label128 = New System.Windows.Forms.Label()
        Me.Label129 = New System.Windows.Forms.Label()
        Me.Label130 = New System.Windows.Forms.Label()
        Me.txtBitFieldLog = New System.Windows.Forms.RichTextBox()
        Me.chkEnableBitFieldLog = New System.Windows.Forms.CheckBox()
        Me.tabPageRegisterLog = New System.Windows.Forms.TabPage()
        Me.TableLayoutPanel11 = New System.Windows.Forms.TableLayoutPanel()
        Me.btnReadAllRegister = New System.Windows.Forms.Button()
        Me.btnUpdateAllRegister = New System.Windows.Forms.Button()
        Me.btnSaveRegisterLog = New System.Windows.Forms.Button()
        Me.btnClearRegisterLog = New System.Windows.Forms.Button()
        Me.Label106 = New System.Windows.Forms.Label()
        Me.Label131 = New System.Windows.Forms.Label()
        Me.Label132 = New System.Windows.Forms.Label()
        Me.Label133 = New System.Windows.Forms.Label()
        Me.Label134 = New System.Windows.Forms.Label()
        Me.txtRegisterLog = New System.Windows.Forms.RichTextBox()
        Me.chkEnableRegLog = New System.Windows.Forms.CheckBox()
        Me.tabAdvRegRw = New System.Windows.Forms.TabPage()
        Me.TableLayoutPanel25 = New System.Windows.Forms.TableLayoutPanel()
        Me.txtRegisterRdWrLog = New System.Windows.Forms.RichTextBox()
        Me.cbRegisterNames = New System.Windows.Forms.ComboBox()
        Me.Label326 = New System.Windows.Forms.Label()
        Me.Label327 = New System.Windows.Forms.Label()
        Me.nudRegValue = New System.Windows.Forms.NumericUpDown()
        Me.Label334 = New System.Windows.Forms.Label()
        Me.btnReadRegister = New System.Windows.Forms.Button()
        Me.nudRegAddr = New System.Windows.Forms.NumericUpDown()
        Me.Label335 = New System.Windows.Forms.Label()
        Me.Label336 = New System.Windows.Forms.Label()
        Me.btnWriteRegister = New System.Windows.Forms.Button()
        Me.Label337 = New System.Windows.Forms.Label()
        Me.Label338 = New System.Windows.Forms.Label()
        Me.btnReadAllRawRegisters = New System.Windows.Forms.Button()
        Me.btnClearDebugRegLog = New System.Windows.Forms.Button()
        Me.chkIncludeGainLUT = New System.Windows.Forms.CheckBox()
        Me.btnToggleResetGPIO = New System.Windows.Forms.Button()
        Me.chkLblTrxV = New F5xx8.checkBoxWithLabel()
        Me.cmbStrobeProg = New System.Windows.Forms.ComboBox()
        Me.btnToggleStrobeGPIO = New System.Windows.Forms.Button()
        Me.chkLblHEn = New F5xx8.checkBoxWithLabel()
        Me.chkLblTrxH = New F5xx8.checkBoxWithLabel()
        Me.chkLblVEn = New F5xx8.checkBoxWithLabel()
        Me.Label176 = New System.Windows.Forms.Label()
        Me.chkLblImmWriteEn = New F5xx8.checkBoxWithLabel()
        Me.chkMasterBiasEn = New F5xx8.checkBoxWithLabel()
        Me.mainStatusStrip = New System.Windows.Forms.StatusStrip()
        Me.toolStrLblWebLink = New System.Windows.Forms.ToolStripStatusLabel()
        Me.toolStrLblConnectionStatus = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripSentLabel = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripProgressBar = New System.Windows.Forms.ToolStripProgressBar()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenSettingsFileMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.SaveSettingsFileMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.SaveRegistersMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator()
        Me.OpenFastBeamSteeringLutMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.OpenTxGainLutMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenRxGainLutMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PresetsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StandbyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.TransmitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EnableTxH1H4MaxGainToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EnableTxV1V4MaxGainToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EnableTxHV14MaxGainToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator()
        Me.ReceiveStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EnableRxH1H4MaxGainToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EnableRxV1V4MaxGainToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EnableRxAllHVMaxGainToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ControlToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ResetToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReadModifyWriteMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VerifyEveryWriteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.SyncDutOnSpiAddrChangeMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator()
        Me.globalWriteEn = New System.Windows.Forms.ToolStripMenuItem()
        Me.ProgramFbsLutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UpdateControlsFromDeviceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.InstallIODriversToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.EVBConnectionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.pbCompanyLogo = New System.Windows.Forms.PictureBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.cbChipAddress = New System.Windows.Forms.ComboBox()
        Me.cbChipWriteMHz = New System.Windows.Forms.ComboBox()
        Me.cbChipReadMHz = New System.Windows.Forms.ComboBox()
        Me.Label97 = New System.Windows.Forms.Label()
        Me.lblAdapterSn = New System.Windows.Forms.Label()
        Me.cbAdapterSerialNumbers = New System.Windows.Forms.ComboBox()
        Me.Label98 = New System.Windows.Forms.Label()
        Me.Label135 = New System.Windows.Forms.Label()
        Me.Label136 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.rtbDeviceInfo = New System.Windows.Forms.RichTextBox()
        Me.TableLayoutPanel12 = New System.Windows.Forms.TableLayoutPanel()
        Me.cbChipDeviceType = New System.Windows.Forms.ComboBox()
        Me.Label105 = New System.Windows.Forms.Label()
        Me.btnAutoDetectDevice = New System.Windows.Forms.Button()
        Me.Label137 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.tabMainForm.SuspendLayout()
        Me.tabPageBlockDiagram.SuspendLayout()
        CType(Me.pbBlockDiagram, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.hiddenTabControl.SuspendLayout()
        Me.tabPageChipControl.SuspendLayout()
        Me.tabControlChipControls.SuspendLayout()
        Me.tabPageBias.SuspendLayout()
        Me.TableLayoutPanel8.SuspendLayout()
        CType(Me.nudSctatTrim, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudPtatSquaredAdjust, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudPtatAdjust, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudSctatBiasCtrl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabPageTrxEn.SuspendLayout()
        Me.tabCtrlTrxEnable.SuspendLayout()
        Me.tabPageTrxTransmit.SuspendLayout()
        Me.TableLayoutPanel20.SuspendLayout()
        Me.tabPageTrxReceive.SuspendLayout()
        Me.TableLayoutPanel4.SuspendLayout()
        Me.tabPageAdc.SuspendLayout()
        Me.TabControlADC.SuspendLayout()
        Me.TabPage17.SuspendLayout()
        Me.tlpChipCtrlAdcAdcCtrl.SuspendLayout()
        Me.TabPage18.SuspendLayout()
        Me.tlpChipCtrlAdcAdcClkCtrl.SuspendLayout()
        CType(Me.nudAdcClockLow, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudAdcClockHigh, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudAdcClockBase, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage12.SuspendLayout()
        Me.tlpChipCtrlAdcAdcSelect1.SuspendLayout()
        Me.TabPage15.SuspendLayout()
        Me.tlpChipCtrlAdcAdcSelect2.SuspendLayout()
        Me.tabPageChipControlChild.SuspendLayout()
        Me.TableLayoutPanel17.SuspendLayout()
        CType(Me.nudSaIndex, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabPageSram.SuspendLayout()
        Me.tlpChipCtrlSRAM.SuspendLayout()
        Me.TableLayoutPanel39.SuspendLayout()
        CType(Me.nudSramResult, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel38.SuspendLayout()
        CType(Me.nudSramDone, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel37.SuspendLayout()
        CType(Me.nudSramErrors, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabPageTransmit.SuspendLayout()
        Me.TabControlTransmit.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.tlpBasicGainPhase.SuspendLayout()
        Me.TableLayoutPanel27.SuspendLayout()
        CType(Me.nudTxVgaPsCorrV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudTxVgaPsCorrH, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudTxPhaseSetCorrH, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudTxPhaseSetCorrV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudTxGainCorrH, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudTxGainCorrV, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage16.SuspendLayout()
        Me.TableLayoutPanel33.SuspendLayout()
        CType(Me.nudTxBiasV1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudTxBiasV2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudTxBiasV3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudTxBiasV4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudTxBiasH1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudTxBiasH2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudTxBiasH3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudTxBiasH4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudSwBiasV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudSwBiasH, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage8.SuspendLayout()
        Me.TableLayoutPanel31.SuspendLayout()
        CType(Me.nudTxPaBiasV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudTxPaBiasH, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudTxPaCascadeBiasV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudTxPaCascadeBiasH, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudTxPaCascadeCapV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudTxPaCascadeCapH, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudTxPaBiasResV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudTxPaBiasResH, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage10.SuspendLayout()
        Me.TableLayoutPanel13.SuspendLayout()
        CType(Me.nudTxDaBiasV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudTxDaBiasH, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudTxDaCascadeBiasV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudTxDaCascadeBiasH, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudTxDaInputCapTuneV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudTxDaInputCapTuneH, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudTxDaInterCapTuneV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudTxDaInterCapTuneH, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage7.SuspendLayout()
        Me.TableLayoutPanel6.SuspendLayout()
        CType(Me.nudTxVga1BiasV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudTxVga1BiasH, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudTxPsBiasV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudTxPsBiasH, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudTxVga2BiasV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudTxVga2BiasH, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabPageReceive.SuspendLayout()
        Me.TabControlReceive.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.TableLayoutPanel40.SuspendLayout()
        CType(Me.nudRxGainCorrH, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudRxGainCorrV, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel21.SuspendLayout()
        CType(Me.nudRxVgaPsCorrV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudRxPhaseSetCorrH, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudRxPhaseSetCorrV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudRxVgaPsCorrH, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        Me.TableLayoutPanel24.SuspendLayout()
        CType(Me.nudRxChannelBiasH1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudRxChannelBiasH2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudRxChannelBiasH3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudRxChannelBiasH4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudRxChannelBiasV1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudRxChannelBiasV2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudRxChannelBiasV3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudRxChannelBiasV4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage13.SuspendLayout()
        Me.chkRxLna1PtatSelectV.SuspendLayout()
        CType(Me.nudRxLna2BiasV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudRxLna1BiasV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudRxLna1BiasH, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudRxLna2BiasH, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel8.SuspendLayout()
        Me.TabPage14.SuspendLayout()
        Me.TableLayoutPanel9.SuspendLayout()
        CType(Me.nudRxPsBiasV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudRxPsBiasH, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudRxVgaBiasV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudRxVgaBiasH, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabPageFastBeamSteering.SuspendLayout()
        Me.TabControlFastBeamSteering.SuspendLayout()
        Me.tabPageLutConfig.SuspendLayout()
        Me.TableLayoutPanel26.SuspendLayout()
        CType(Me.nudHlutTablePointer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudVlutTablePointer, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel10.SuspendLayout()
        Me.tabPageLutControl.SuspendLayout()
        Me.TableLayoutPanel15.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.TableLayoutPanel16.SuspendLayout()
        CType(Me.nudFbsSaIndex, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.TableLayoutPanel41.SuspendLayout()
        Me.tabPageLutEditor.SuspendLayout()
        Me.TableLayoutPanel14.SuspendLayout()
        Me.TableLayoutPanel18.SuspendLayout()
        Me.pnlFbsHorVertSelect.SuspendLayout()
        Me.TableLayoutPanel19.SuspendLayout()
        CType(Me.nudFbsEditIdx, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabPageSensors.SuspendLayout()
        Me.TabControlSensors.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabControlSensorMacros.SuspendLayout()
        Me.tabPageSensorTemp.SuspendLayout()
        Me.TableLayoutPanel42.SuspendLayout()
        Me.tabPageSensorPDet.SuspendLayout()
        Me.TableLayoutPanel5.SuspendLayout()
        Me.tabPageSensorVdd.SuspendLayout()
        Me.TableLayoutPanel43.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TableLayoutPanel23.SuspendLayout()
        CType(Me.nudTxPdetRangeV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudTxPdetRangeH, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudTxPdetATestV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudTxPdetATestH, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage6.SuspendLayout()
        Me.TableLayoutPanel7.SuspendLayout()
        Me.TabPage9.SuspendLayout()
        Me.TableLayoutPanel22.SuspendLayout()
        CType(Me.nudPdetPdetBiasCtrl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudPdetBiasProfile, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudPdetBiasBufCtrl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudPdetBiasBufProfile, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage19.SuspendLayout()
        Me.TableLayoutPanel32.SuspendLayout()
        Me.TableLayoutPanel36.SuspendLayout()
        CType(Me.nudPcmData3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel35.SuspendLayout()
        CType(Me.nudPcmData2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudPcmClkDiv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel34.SuspendLayout()
        CType(Me.nudPcmData1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabPageLog.SuspendLayout()
        Me.TableLayoutPanel10.SuspendLayout()
        Me.tabPageRegisterLog.SuspendLayout()
        Me.TableLayoutPanel11.SuspendLayout()
        Me.tabAdvRegRw.SuspendLayout()
        Me.TableLayoutPanel25.SuspendLayout()
        CType(Me.nudRegValue, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudRegAddr, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.mainStatusStrip.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.pbCompanyLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.TableLayoutPanel12.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.ColumnCount = 9
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 70.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 55.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 65.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 65.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 65.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 65.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 85.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 105.0!))
        Me.TableLayoutPanel3.Controls.Add(Me.btnSetDefaults, 8, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.tabMainForm, 0, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.chkIncludeGainLUT, 8, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.btnToggleResetGPIO, 7, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.chkLblTrxV, 6, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.cmbStrobeProg, 1, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.btnToggleStrobeGPIO, 2, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.chkLblHEn, 3, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.chkLblTrxH, 4, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.chkLblVEn, 5, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.Label176, 1, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.chkLblImmWriteEn, 0, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.chkMasterBiasEn, 7, 1)
        Me.TableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(220, 24)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 3
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 15.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(718, 535)
        Me.TableLayoutPanel3.TabIndex = 5
        '
        'btnSetDefaults
        '
        Me.btnSetDefaults.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnSetDefaults.Location = New System.Drawing.Point(623, 508)
        Me.btnSetDefaults.Margin = New System.Windows.Forms.Padding(10, 3, 10, 3)
        Me.btnSetDefaults.Name = "btnSetDefaults"
        Me.btnSetDefaults.Size = New System.Drawing.Size(85, 24)
        Me.btnSetDefaults.TabIndex = 7
        Me.btnSetDefaults.Text = "Prog Defaults"
        Me.btnSetDefaults.UseVisualStyleBackColor = True
        '
        'tabMainForm
        '
        Me.TableLayoutPanel3.SetColumnSpan(Me.tabMainForm, 9)
        Me.tabMainForm.Controls.Add(Me.tabPageBlockDiagram)
        Me.tabMainForm.Controls.Add(Me.tabPageChipControl)
        Me.tabMainForm.Controls.Add(Me.tabPageTransmit)
        Me.tabMainForm.Controls.Add(Me.tabPageReceive)
        Me.tabMainForm.Controls.Add(Me.tabPageFastBeamSteering)
        Me.tabMainForm.Controls.Add(Me.tabPageSensors)
        Me.tabMainForm.Controls.Add(Me.tabPageLog)
        Me.tabMainForm.Controls.Add(Me.tabPageRegisterLog)
        Me.tabMainForm.Controls.Add(Me.tabAdvRegRw)
        Me.tabMainForm.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabMainForm.Location = New System.Drawing.Point(3, 3)
        Me.tabMainForm.Name = "tabMainForm"
        Me.tabMainForm.SelectedIndex = 0
        Me.tabMainForm.Size = New System.Drawing.Size(712, 484)
        Me.tabMainForm.TabIndex = 4
        '
        'tabPageBlockDiagram
        '
        Me.tabPageBlockDiagram.BackColor = System.Drawing.Color.White
        Me.tabPageBlockDiagram.Controls.Add(Me.pbBlockDiagram)
        Me.tabPageBlockDiagram.Controls.Add(Me.hiddenTabControl)
        Me.tabPageBlockDiagram.Location = New System.Drawing.Point(4, 22)
        Me.tabPageBlockDiagram.Name = "tabPageBlockDiagram"
        Me.tabPageBlockDiagram.Size = New System.Drawing.Size(704, 458)
        Me.tabPageBlockDiagram.TabIndex = 4
        Me.tabPageBlockDiagram.Text = "Block Diagram"
        '
        'pbBlockDiagram
        '
        Me.pbBlockDiagram.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pbBlockDiagram.Image = My.Resources.Resources.F5xx8_300_Functional_Diagram
        Me.pbBlockDiagram.Location = New System.Drawing.Point(0, 0)
        Me.pbBlockDiagram.Name = "pbBlockDiagram"
        Me.pbBlockDiagram.Size = New System.Drawing.Size(704, 458)
        Me.pbBlockDiagram.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pbBlockDiagram.TabIndex = 0
        Me.pbBlockDiagram.TabStop = False
        '
        'hiddenTabControl
        '
        Me.hiddenTabControl.Controls.Add(Me.TabPage20)
        Me.hiddenTabControl.Controls.Add(Me.TabPage11)
        Me.hiddenTabControl.Location = New System.Drawing.Point(480, 124)
        Me.hiddenTabControl.Name = "hiddenTabControl"
        Me.hiddenTabControl.SelectedIndex = 0
        Me.hiddenTabControl.Size = New System.Drawing.Size(200, 100)
        Me.hiddenTabControl.TabIndex = 1
        Me.hiddenTabControl.Visible = False
        '
        'TabPage20
        '
        Me.TabPage20.Location = New System.Drawing.Point(4, 22)
        Me.TabPage20.Name = "TabPage20"
        Me.TabPage20.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage20.Size = New System.Drawing.Size(192, 74)
        Me.TabPage20.TabIndex = 1
        Me.TabPage20.Text = "TabPage20"
        Me.TabPage20.UseVisualStyleBackColor = True
        '
        'TabPage11
        '
        Me.TabPage11.Location = New System.Drawing.Point(4, 22)
        Me.TabPage11.Name = "TabPage11"
        Me.TabPage11.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage11.Size = New System.Drawing.Size(192, 74)
        Me.TabPage11.TabIndex = 0
        Me.TabPage11.Text = "TabPage11"
        Me.TabPage11.UseVisualStyleBackColor = True
        '
        'tabPageChipControl
        '
        Me.tabPageChipControl.Controls.Add(Me.tabControlChipControls)
        Me.tabPageChipControl.Location = New System.Drawing.Point(4, 22)
        Me.tabPageChipControl.Name = "tabPageChipControl"
        Me.tabPageChipControl.Size = New System.Drawing.Size(704, 458)
        Me.tabPageChipControl.TabIndex = 12
        Me.tabPageChipControl.Text = "Chip Control"
        Me.tabPageChipControl.UseVisualStyleBackColor = True
        '
        'tabControlChipControls
        '
        Me.tabControlChipControls.Controls.Add(Me.tabPageBias)
        Me.tabControlChipControls.Controls.Add(Me.tabPageTrxEn)
        Me.tabControlChipControls.Controls.Add(Me.tabPageAdc)
        Me.tabControlChipControls.Controls.Add(Me.tabPageChipControlChild)
        Me.tabControlChipControls.Controls.Add(Me.tabPageSram)
        Me.tabControlChipControls.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabControlChipControls.Location = New System.Drawing.Point(0, 0)
        Me.tabControlChipControls.Name = "tabControlChipControls"
        Me.tabControlChipControls.SelectedIndex = 0
        Me.tabControlChipControls.Size = New System.Drawing.Size(704, 458)
        Me.tabControlChipControls.TabIndex = 1
        '
        'tabPageBias
        '
        Me.tabPageBias.Controls.Add(Me.TableLayoutPanel8)
        Me.tabPageBias.Location = New System.Drawing.Point(4, 22)
        Me.tabPageBias.Name = "tabPageBias"
        Me.tabPageBias.Size = New System.Drawing.Size(696, 432)
        Me.tabPageBias.TabIndex = 12
        Me.tabPageBias.Text = "Bias"
        Me.tabPageBias.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel8
        '
        Me.TableLayoutPanel8.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetDouble
        Me.TableLayoutPanel8.ColumnCount = 3
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 120.0!))
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 90.0!))
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel8.Controls.Add(Me.nudSctatTrim, 1, 6)
        Me.TableLayoutPanel8.Controls.Add(Me.nudPtatSquaredAdjust, 1, 4)
        Me.TableLayoutPanel8.Controls.Add(Me.Label102, 2, 1)
        Me.TableLayoutPanel8.Controls.Add(Me.Label101, 0, 1)
        Me.TableLayoutPanel8.Controls.Add(Me.Label44, 0, 0)
        Me.TableLayoutPanel8.Controls.Add(Me.Label58, 1, 0)
        Me.TableLayoutPanel8.Controls.Add(Me.Label60, 2, 0)
        Me.TableLayoutPanel8.Controls.Add(Me.Label99, 0, 2)
        Me.TableLayoutPanel8.Controls.Add(Me.Label100, 2, 2)
        Me.TableLayoutPanel8.Controls.Add(Me.chkLblMasterBiasEn, 1, 1)
        Me.TableLayoutPanel8.Controls.Add(Me.chkLblBgSelect, 1, 2)
        Me.TableLayoutPanel8.Controls.Add(Me.Label158, 0, 3)
        Me.TableLayoutPanel8.Controls.Add(Me.nudPtatAdjust, 1, 3)
        Me.TableLayoutPanel8.Controls.Add(Me.Label157, 2, 3)
        Me.TableLayoutPanel8.Controls.Add(Me.Label159, 0, 4)
        Me.TableLayoutPanel8.Controls.Add(Me.Label177, 2, 4)
        Me.TableLayoutPanel8.Controls.Add(Me.Label160, 0, 5)
        Me.TableLayoutPanel8.Controls.Add(Me.chkLblSctatEnable, 1, 5)
        Me.TableLayoutPanel8.Controls.Add(Me.Label179, 2, 5)
        Me.TableLayoutPanel8.Controls.Add(Me.Label161, 0, 6)
        Me.TableLayoutPanel8.Controls.Add(Me.Label180, 2, 6)
        Me.TableLayoutPanel8.Controls.Add(Me.Label162, 0, 7)
        Me.TableLayoutPanel8.Controls.Add(Me.nudSctatBiasCtrl, 1, 7)
        Me.TableLayoutPanel8.Controls.Add(Me.Label181, 2, 7)
        Me.TableLayoutPanel8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel8.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel8.Name = "TableLayoutPanel8"
        Me.TableLayoutPanel8.RowCount = 9
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel8.Size = New System.Drawing.Size(696, 432)
        Me.TableLayoutPanel8.TabIndex = 2
        '
        'nudSctatTrim
        '
        Me.nudSctatTrim.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudSctatTrim.Location = New System.Drawing.Point(144, 294)
        Me.nudSctatTrim.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.nudSctatTrim.Name = "nudSctatTrim"
        Me.nudSctatTrim.Size = New System.Drawing.Size(54, 20)
        Me.nudSctatTrim.TabIndex = 23
        Me.nudSctatTrim.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'nudPtatSquaredAdjust
        '
        Me.nudPtatSquaredAdjust.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudPtatSquaredAdjust.Location = New System.Drawing.Point(144, 196)
        Me.nudPtatSquaredAdjust.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.nudPtatSquaredAdjust.Name = "nudPtatSquaredAdjust"
        Me.nudPtatSquaredAdjust.Size = New System.Drawing.Size(54, 20)
        Me.nudPtatSquaredAdjust.TabIndex = 19
        Me.nudPtatSquaredAdjust.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label102
        '
        Me.Label102.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label102.AutoSize = True
        Me.Label102.Location = New System.Drawing.Point(222, 52)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(169, 13)
        Me.Label102.TabIndex = 8
        Me.Label102.Text = "Power Up all bias blocks of the IC."
        Me.Label102.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label101
        '
        Me.Label101.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label101.AutoSize = True
        Me.Label101.Location = New System.Drawing.Point(14, 52)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(98, 13)
        Me.Label101.TabIndex = 6
        Me.Label101.Text = "Master Bias Enable"
        Me.Label101.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label44
        '
        Me.Label44.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.Location = New System.Drawing.Point(43, 11)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(39, 13)
        Me.Label44.TabIndex = 0
        Me.Label44.Text = "Name"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label58
        '
        Me.Label58.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label58.AutoSize = True
        Me.Label58.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.Location = New System.Drawing.Point(147, 11)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(47, 13)
        Me.Label58.TabIndex = 1
        Me.Label58.Text = "Control"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label60
        '
        Me.Label60.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label60.AutoSize = True
        Me.Label60.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.Location = New System.Drawing.Point(222, 11)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(71, 13)
        Me.Label60.TabIndex = 2
        Me.Label60.Text = "Description"
        Me.Label60.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label99
        '
        Me.Label99.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label99.AutoSize = True
        Me.Label99.Location = New System.Drawing.Point(21, 101)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(83, 13)
        Me.Label99.TabIndex = 3
        Me.Label99.Text = "Bandgap Select"
        Me.Label99.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label100
        '
        Me.Label100.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label100.AutoSize = True
        Me.Label100.Location = New System.Drawing.Point(222, 101)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(257, 13)
        Me.Label100.TabIndex = 5
        Me.Label100.Text = "Bandgap Select - PTAT generated or Bias generated"
        Me.Label100.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkLblMasterBiasEn
        '
        Me.chkLblMasterBiasEn.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkLblMasterBiasEn.Checked = False
        Me.chkLblMasterBiasEn.Location = New System.Drawing.Point(144, 44)
        Me.chkLblMasterBiasEn.MinimumSize = New System.Drawing.Size(50, 30)
        Me.chkLblMasterBiasEn.Name = "chkLblMasterBiasEn"
        Me.chkLblMasterBiasEn.SeparateLabel = True
        Me.chkLblMasterBiasEn.Size = New System.Drawing.Size(54, 30)
        Me.chkLblMasterBiasEn.TabIndex = 15
        Me.chkLblMasterBiasEn.TextCheckbox = ""
        Me.chkLblMasterBiasEn.TextChecked = "Enabled"
        Me.chkLblMasterBiasEn.TextUnchecked = "Disabled"
        Me.chkLblMasterBiasEn.ToolTipCheckBoxHint = ""
        '
        'chkLblBgSelect
        '
        Me.chkLblBgSelect.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkLblBgSelect.Checked = False
        Me.chkLblBgSelect.Location = New System.Drawing.Point(144, 93)
        Me.chkLblBgSelect.MinimumSize = New System.Drawing.Size(50, 30)
        Me.chkLblBgSelect.Name = "chkLblBgSelect"
        Me.chkLblBgSelect.SeparateLabel = True
        Me.chkLblBgSelect.Size = New System.Drawing.Size(54, 30)
        Me.chkLblBgSelect.TabIndex = 16
        Me.chkLblBgSelect.TextCheckbox = ""
        Me.chkLblBgSelect.TextChecked = "BIAS"
        Me.chkLblBgSelect.TextUnchecked = "PTAT"
        Me.chkLblBgSelect.ToolTipCheckBoxHint = ""
        '
        'Label158
        '
        Me.Label158.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label158.AutoSize = True
        Me.Label158.Location = New System.Drawing.Point(29, 150)
        Me.Label158.Name = "Label158"
        Me.Label158.Size = New System.Drawing.Size(67, 13)
        Me.Label158.TabIndex = 10
        Me.Label158.Text = "PTAT Adjust"
        '
        'nudPtatAdjust
        '
        Me.nudPtatAdjust.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudPtatAdjust.Location = New System.Drawing.Point(144, 147)
        Me.nudPtatAdjust.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.nudPtatAdjust.Name = "nudPtatAdjust"
        Me.nudPtatAdjust.Size = New System.Drawing.Size(54, 20)
        Me.nudPtatAdjust.TabIndex = 17
        Me.nudPtatAdjust.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label157
        '
        Me.Label157.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label157.AutoSize = True
        Me.Label157.Location = New System.Drawing.Point(222, 150)
        Me.Label157.Name = "Label157"
        Me.Label157.Size = New System.Drawing.Size(224, 13)
        Me.Label157.TabIndex = 18
        Me.Label157.Text = "Internal reference current +/-30% adjust range"
        '
        'Label159
        '
        Me.Label159.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label159.AutoSize = True
        Me.Label159.Location = New System.Drawing.Point(24, 199)
        Me.Label159.Name = "Label159"
        Me.Label159.Size = New System.Drawing.Size(77, 13)
        Me.Label159.TabIndex = 11
        Me.Label159.Text = "PTAT^2 Slope"
        '
        'Label177
        '
        Me.Label177.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label177.AutoSize = True
        Me.Label177.Location = New System.Drawing.Point(222, 199)
        Me.Label177.Name = "Label177"
        Me.Label177.Size = New System.Drawing.Size(113, 13)
        Me.Label177.TabIndex = 20
        Me.Label177.Text = "PTAT^2 Slope Control"
        '
        'Label160
        '
        Me.Label160.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label160.AutoSize = True
        Me.Label160.Location = New System.Drawing.Point(24, 248)
        Me.Label160.Name = "Label160"
        Me.Label160.Size = New System.Drawing.Size(78, 13)
        Me.Label160.TabIndex = 12
        Me.Label160.Text = "SCTAT Enable"
        '
        'chkLblSctatEnable
        '
        Me.chkLblSctatEnable.Checked = False
        Me.chkLblSctatEnable.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chkLblSctatEnable.Location = New System.Drawing.Point(129, 235)
        Me.chkLblSctatEnable.MinimumSize = New System.Drawing.Size(50, 30)
        Me.chkLblSctatEnable.Name = "chkLblSctatEnable"
        Me.chkLblSctatEnable.SeparateLabel = True
        Me.chkLblSctatEnable.Size = New System.Drawing.Size(84, 40)
        Me.chkLblSctatEnable.TabIndex = 21
        Me.chkLblSctatEnable.TextCheckbox = ""
        Me.chkLblSctatEnable.TextChecked = "Enabled"
        Me.chkLblSctatEnable.TextUnchecked = "Disabled"
        Me.chkLblSctatEnable.ToolTipCheckBoxHint = ""
        '
        'Label179
        '
        Me.Label179.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label179.AutoSize = True
        Me.Label179.Location = New System.Drawing.Point(222, 248)
        Me.Label179.Name = "Label179"
        Me.Label179.Size = New System.Drawing.Size(125, 13)
        Me.Label179.TabIndex = 22
        Me.Label179.Text = "Super CTAT Bias Enable"
        '
        'Label161
        '
        Me.Label161.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label161.AutoSize = True
        Me.Label161.Location = New System.Drawing.Point(30, 297)
        Me.Label161.Name = "Label161"
        Me.Label161.Size = New System.Drawing.Size(65, 13)
        Me.Label161.TabIndex = 13
        Me.Label161.Text = "SCTAT Trim"
        '
        'Label180
        '
        Me.Label180.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label180.AutoSize = True
        Me.Label180.Location = New System.Drawing.Point(222, 297)
        Me.Label180.Name = "Label180"
        Me.Label180.Size = New System.Drawing.Size(112, 13)
        Me.Label180.TabIndex = 24
        Me.Label180.Text = "Super CTAT Bias Trim"
        '
        'Label162
        '
        Me.Label162.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label162.AutoSize = True
        Me.Label162.Location = New System.Drawing.Point(24, 346)
        Me.Label162.Name = "Label162"
        Me.Label162.Size = New System.Drawing.Size(78, 13)
        Me.Label162.TabIndex = 14
        Me.Label162.Text = "SCTAT Control"
        '
        'nudSctatBiasCtrl
        '
        Me.nudSctatBiasCtrl.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudSctatBiasCtrl.Location = New System.Drawing.Point(144, 343)
        Me.nudSctatBiasCtrl.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.nudSctatBiasCtrl.Name = "nudSctatBiasCtrl"
        Me.nudSctatBiasCtrl.Size = New System.Drawing.Size(54, 20)
        Me.nudSctatBiasCtrl.TabIndex = 25
        Me.nudSctatBiasCtrl.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label181
        '
        Me.Label181.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label181.AutoSize = True
        Me.Label181.Location = New System.Drawing.Point(222, 346)
        Me.Label181.Name = "Label181"
        Me.Label181.Size = New System.Drawing.Size(125, 13)
        Me.Label181.TabIndex = 26
        Me.Label181.Text = "Super CTAT Bias Control"
        '
        'tabPageTrxEn
        '
        Me.tabPageTrxEn.BackColor = System.Drawing.Color.White
        Me.tabPageTrxEn.Controls.Add(Me.tabCtrlTrxEnable)
        Me.tabPageTrxEn.Location = New System.Drawing.Point(4, 22)
        Me.tabPageTrxEn.Name = "tabPageTrxEn"
        Me.tabPageTrxEn.Size = New System.Drawing.Size(184, 48)
        Me.tabPageTrxEn.TabIndex = 0
        Me.tabPageTrxEn.Text = "TRX Enable"
        '
        'tabCtrlTrxEnable
        '
        Me.tabCtrlTrxEnable.Controls.Add(Me.tabPageTrxTransmit)
        Me.tabCtrlTrxEnable.Controls.Add(Me.tabPageTrxReceive)
        Me.tabCtrlTrxEnable.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabCtrlTrxEnable.Location = New System.Drawing.Point(0, 0)
        Me.tabCtrlTrxEnable.Name = "tabCtrlTrxEnable"
        Me.tabCtrlTrxEnable.SelectedIndex = 0
        Me.tabCtrlTrxEnable.Size = New System.Drawing.Size(184, 48)
        Me.tabCtrlTrxEnable.TabIndex = 0
        '
        'tabPageTrxTransmit
        '
        Me.tabPageTrxTransmit.Controls.Add(Me.TableLayoutPanel20)
        Me.tabPageTrxTransmit.Location = New System.Drawing.Point(4, 22)
        Me.tabPageTrxTransmit.Name = "tabPageTrxTransmit"
        Me.tabPageTrxTransmit.Padding = New System.Windows.Forms.Padding(3)
        Me.tabPageTrxTransmit.Size = New System.Drawing.Size(176, 22)
        Me.tabPageTrxTransmit.TabIndex = 0
        Me.tabPageTrxTransmit.Text = "Transmit"
        Me.tabPageTrxTransmit.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel20
        '
        Me.TableLayoutPanel20.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetDouble
        Me.TableLayoutPanel20.ColumnCount = 4
        Me.TableLayoutPanel20.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 120.0!))
        Me.TableLayoutPanel20.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel20.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel20.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel20.Controls.Add(Me.Label61, 0, 0)
        Me.TableLayoutPanel20.Controls.Add(Me.Label505, 2, 0)
        Me.TableLayoutPanel20.Controls.Add(Me.Label508, 3, 0)
        Me.TableLayoutPanel20.Controls.Add(Me.Label527, 1, 0)
        Me.TableLayoutPanel20.Controls.Add(Me.Label518, 0, 1)
        Me.TableLayoutPanel20.Controls.Add(Me.Label520, 0, 2)
        Me.TableLayoutPanel20.Controls.Add(Me.Label522, 0, 3)
        Me.TableLayoutPanel20.Controls.Add(Me.Label524, 0, 4)
        Me.TableLayoutPanel20.Controls.Add(Me.Label3, 0, 5)
        Me.TableLayoutPanel20.Controls.Add(Me.chkLblTxVga1EnV, 1, 1)
        Me.TableLayoutPanel20.Controls.Add(Me.chkLblTxVga2EnV, 1, 2)
        Me.TableLayoutPanel20.Controls.Add(Me.chkLblTxPsEnV, 1, 3)
        Me.TableLayoutPanel20.Controls.Add(Me.chkLblTxDrvEnV, 1, 4)
        Me.TableLayoutPanel20.Controls.Add(Me.chkLblTxPaEnV, 1, 5)
        Me.TableLayoutPanel20.Controls.Add(Me.chkLblTxVga1EnH, 2, 1)
        Me.TableLayoutPanel20.Controls.Add(Me.chkLblTxVga2EnH, 2, 2)
        Me.TableLayoutPanel20.Controls.Add(Me.chkLblTxPsEnH, 2, 3)
        Me.TableLayoutPanel20.Controls.Add(Me.chkLblTxDrvEnH, 2, 4)
        Me.TableLayoutPanel20.Controls.Add(Me.chkLblTxPaEnH, 2, 5)
        Me.TableLayoutPanel20.Controls.Add(Me.Label519, 3, 1)
        Me.TableLayoutPanel20.Controls.Add(Me.Label521, 3, 2)
        Me.TableLayoutPanel20.Controls.Add(Me.Label523, 3, 3)
        Me.TableLayoutPanel20.Controls.Add(Me.Label525, 3, 4)
        Me.TableLayoutPanel20.Controls.Add(Me.Label526, 3, 5)
        Me.TableLayoutPanel20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel20.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel20.Name = "TableLayoutPanel20"
        Me.TableLayoutPanel20.RowCount = 10
        Me.TableLayoutPanel20.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel20.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 11.11111!))
        Me.TableLayoutPanel20.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 11.11111!))
        Me.TableLayoutPanel20.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 11.11111!))
        Me.TableLayoutPanel20.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 11.11111!))
        Me.TableLayoutPanel20.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 11.11111!))
        Me.TableLayoutPanel20.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 11.11111!))
        Me.TableLayoutPanel20.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 11.11111!))
        Me.TableLayoutPanel20.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 11.11111!))
        Me.TableLayoutPanel20.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 11.11111!))
        Me.TableLayoutPanel20.Size = New System.Drawing.Size(170, 16)
        Me.TableLayoutPanel20.TabIndex = 5
        '
        'Label61
        '
        Me.Label61.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label61.AutoSize = True
        Me.Label61.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.Location = New System.Drawing.Point(43, 11)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(39, 13)
        Me.Label61.TabIndex = 0
        Me.Label61.Text = "Name"
        Me.Label61.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label505
        '
        Me.Label505.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label505.AutoSize = True
        Me.Label505.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label505.Location = New System.Drawing.Point(247, 11)
        Me.Label505.Name = "Label505"
        Me.Label505.Size = New System.Drawing.Size(64, 13)
        Me.Label505.TabIndex = 1
        Me.Label505.Text = "Horizontal"
        Me.Label505.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label508
        '
        Me.Label508.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label508.AutoSize = True
        Me.Label508.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label508.Location = New System.Drawing.Point(335, 11)
        Me.Label508.Name = "Label508"
        Me.Label508.Size = New System.Drawing.Size(1, 13)
        Me.Label508.TabIndex = 2
        Me.Label508.Text = "Description"
        Me.Label508.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label527
        '
        Me.Label527.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label527.AutoSize = True
        Me.Label527.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label527.Location = New System.Drawing.Point(151, 11)
        Me.Label527.Name = "Label527"
        Me.Label527.Size = New System.Drawing.Size(50, 13)
        Me.Label527.TabIndex = 38
        Me.Label527.Text = "Vertical"
        '
        'Label518
        '
        Me.Label518.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label518.AutoSize = True
        Me.Label518.Location = New System.Drawing.Point(19, 36)
        Me.Label518.Name = "Label518"
        Me.Label518.Size = New System.Drawing.Size(88, 1)
        Me.Label518.TabIndex = 12
        Me.Label518.Text = "TX VGA1 Enable"
        '
        'Label520
        '
        Me.Label520.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label520.AutoSize = True
        Me.Label520.Location = New System.Drawing.Point(19, 34)
        Me.Label520.Name = "Label520"
        Me.Label520.Size = New System.Drawing.Size(88, 1)
        Me.Label520.TabIndex = 13
        Me.Label520.Text = "TX VGA2 Enable"
        '
        'Label522
        '
        Me.Label522.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label522.AutoSize = True
        Me.Label522.Location = New System.Drawing.Point(26, 32)
        Me.Label522.Name = "Label522"
        Me.Label522.Size = New System.Drawing.Size(74, 1)
        Me.Label522.TabIndex = 14
        Me.Label522.Text = "TX PS Enable"
        '
        'Label524
        '
        Me.Label524.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label524.AutoSize = True
        Me.Label524.Location = New System.Drawing.Point(19, 30)
        Me.Label524.Name = "Label524"
        Me.Label524.Size = New System.Drawing.Size(88, 1)
        Me.Label524.TabIndex = 27
        Me.Label524.Text = "TX Driver Enable"
        '
        'Label3
        '
        Me.Label3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(27, 28)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(72, 1)
        Me.Label3.TabIndex = 35
        Me.Label3.Text = "Tx PA Enable"
        '
        'chkLblTxVga1EnV
        '
        Me.chkLblTxVga1EnV.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkLblTxVga1EnV.Checked = True
        Me.chkLblTxVga1EnV.Location = New System.Drawing.Point(131, 39)
        Me.chkLblTxVga1EnV.MinimumSize = New System.Drawing.Size(50, 30)
        Me.chkLblTxVga1EnV.Name = "chkLblTxVga1EnV"
        Me.chkLblTxVga1EnV.SeparateLabel = True
        Me.chkLblTxVga1EnV.Size = New System.Drawing.Size(89, 30)
        Me.chkLblTxVga1EnV.TabIndex = 43
        Me.chkLblTxVga1EnV.TextCheckbox = ""
        Me.chkLblTxVga1EnV.TextChecked = "Enabled"
        Me.chkLblTxVga1EnV.TextUnchecked = "Disabled"
        Me.chkLblTxVga1EnV.ToolTipCheckBoxHint = ""
        '
        'chkLblTxVga2EnV
        '
        Me.chkLblTxVga2EnV.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkLblTxVga2EnV.Checked = True
        Me.chkLblTxVga2EnV.Location = New System.Drawing.Point(131, 37)
        Me.chkLblTxVga2EnV.MinimumSize = New System.Drawing.Size(50, 30)
        Me.chkLblTxVga2EnV.Name = "chkLblTxVga2EnV"
        Me.chkLblTxVga2EnV.SeparateLabel = True
        Me.chkLblTxVga2EnV.Size = New System.Drawing.Size(89, 30)
        Me.chkLblTxVga2EnV.TabIndex = 44
    End Sub

End Class
