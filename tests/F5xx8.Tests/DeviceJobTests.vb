Imports System.Reflection
Imports System.Threading
Imports System.Windows.Forms
Imports F5xx8_DLL.F5xx8_DLL

''' <summary>
''' The device jobs of the main window (jobs 2 to 12), each driven through Form1's own controls
''' and checked against the registers the adapter stand-in's chip holds.
''' </summary>
Public Class DeviceJobTests
    Implements IClassFixture(Of MainWindow)

    Private ReadOnly window As MainWindow

    Public Sub New(window As MainWindow)
        Me.window = window
        window.Run(Sub()
                       window.Find(Of CheckBox)("chkEnableRegLog").Checked = True
                       window.Find(Of CheckBox)("chkEnableBitFieldLog").Checked = True
                   End Sub)
    End Sub

    ''' <summary>The stand-in chip's 128 registers (the live array).</summary>
    Private Shared Function Chip() As UShort()
        Dim board = GetType(Global.F5xx8_DLL.FTD2XX.FTDI).GetField("chip", BindingFlags.NonPublic Or BindingFlags.Static).GetValue(Nothing)
        Return CType(board.GetType().GetField("registers", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(board), UShort())
    End Function

    ''' <summary>The stand-in chip's phase and gain tables: polarity, channel, entry.</summary>
    Private Shared Function Lut(name As String) As Byte()
        Dim board = GetType(Global.F5xx8_DLL.FTD2XX.FTDI).GetField("chip", BindingFlags.NonPublic Or BindingFlags.Static).GetValue(Nothing)
        Return CType(board.GetType().GetField(name, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(board), Byte())
    End Function

    ''' <summary>A Form1 member by name: a designer control, timer, menu item or field.</summary>
    Private Function Member(Of T)(name As String) As T
        Dim flags = BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public
        Dim p = GetType(Global.F5xx8.Form1).GetProperty(name, flags)
        Return CType(If(p IsNot Nothing, p.GetValue(window.Form), GetType(Global.F5xx8.Form1).GetField(name, flags).GetValue(window.Form)), T)
    End Function

    ''' <summary>
    ''' Runs work on the window's thread and answers each message box it raises with the next
    ''' reply (OK when none is left); returns the boxes' texts.
    ''' </summary>
    Private Function Answering(work As Action, ParamArray replies() As String) As List(Of String)
        Dim texts As New List(Of String)
        Dim done As Boolean = False
        Dim flags = BindingFlags.NonPublic Or BindingFlags.Instance
        Dim closer As New Thread(Sub()
                                     While Not done
                                         Thread.Sleep(100)
                                         window.Run(Sub()
                                                        For Each box As Form In Application.OpenForms.Cast(Of Form).Where(Function(f) f.GetType().Name = "MessageBoxForm" AndAlso f.Visible).ToList()
                                                            texts.Add(CStr(box.GetType().GetField("msgbox_text", flags).GetValue(box)))
                                                            Dim reply = If(texts.Count <= replies.Length, replies(texts.Count - 1), "OK")
                                                            CType(box.GetType().GetField("buttons", flags).GetValue(box), Button()).First(Function(b) b IsNot Nothing AndAlso b.Text.Replace("&", "") = reply).PerformClick()
                                                        Next
                                                    End Sub)
                                     End While
                                 End Sub)
        closer.IsBackground = True
        closer.Start()
        Try
            window.Run(work)
        Finally
            done = True
            closer.Join()
        End Try
        Return texts
    End Function

    ''' <summary>Brings the control's tab pages to the front, as a user would, and clicks it.</summary>
    Private Function Click(name As String, ParamArray replies() As String) As List(Of String)
        Return Answering(Sub()
                             Dim button = window.Find(Of Button)(name)
                             Dim c As Control = button
                             While c IsNot Nothing
                                 If TypeOf c Is TabPage AndAlso TypeOf c.Parent Is TabControl Then CType(c.Parent, TabControl).SelectedTab = CType(c, TabPage)
                                 c = c.Parent
                             End While
                             button.PerformClick()
                         End Sub, replies)
    End Function

    Private Function Menu(name As String, ParamArray replies() As String) As List(Of String)
        Return Answering(Sub() Member(Of ToolStripMenuItem)(name).PerformClick(), replies)
    End Function

    Private Function Checkbox(name As String) As Global.F5xx8.checkBoxWithLabel
        Return window.Find(Of Global.F5xx8.checkBoxWithLabel)(name)
    End Function

    Private Function RegisterLog() As String
        Return window.Run(Function() Member(Of RichTextBox)("txtRegisterLog").Text)
    End Function

    <Fact>
    Public Sub Job02_PollListsTheAdapterAControlOpensItAndIdleOrANewSelectionClosesIt()
        Dim serials = window.Find(Of ComboBox)("cbAdapterSerialNumbers")
        Assert.Equal("SIM00001", window.Run(Function() serials.Text))
        Assert.Equal("USB interface board connected.", window.Run(Function() Member(Of ToolStripStatusLabel)("toolStrLblConnectionStatus").Text))
        Dim masterBias = Checkbox("chkMasterBiasEn")
        Answering(Sub() masterBias.Checked = Not masterBias.Checked)
        Assert.True(window.Run(Function() window.Dut().IsOpen))
        Assert.Equal(If(window.Run(Function() masterBias.Checked), 1, 0), Chip()(5) And 1)

        ' Idle: the auto-close timer closes the board (its interval shortened from 10 s).
        Dim autoClose = Member(Of System.Windows.Forms.Timer)("tmrAutoClose")
        window.Run(Sub() autoClose.Interval = 200)
        MainWindow.WaitFor(Function() Not window.Run(Function() window.Dut().IsOpen), 5)
        window.Run(Sub() autoClose.Interval = 10000)

        ' Choosing another adapter entry closes the open connection; with none chosen, a control
        ' change opens nothing and writes nothing.
        Answering(Sub() masterBias.Checked = Not masterBias.Checked)
        Assert.True(window.Run(Function() window.Dut().IsOpen))
        window.Run(Sub() serials.SelectedIndex = -1)
        Assert.False(window.Run(Function() window.Dut().IsOpen))
        Dim before = Chip()(5)
        Answering(Sub() masterBias.Checked = Not masterBias.Checked)
        Assert.False(window.Run(Function() window.Dut().IsOpen))
        Assert.Equal(before, Chip()(5))
        window.Run(Sub() serials.SelectedIndex = 0)
    End Sub

    <Fact>
    Public Sub Job03_ChipAddressDrivesTheAddressPinsAndClocksFollowTheLists()
        Dim address = window.Find(Of ComboBox)("cbChipAddress")
        Dim writeMHz = window.Find(Of ComboBox)("cbChipWriteMHz")
        Dim readMHz = window.Find(Of ComboBox)("cbChipReadMHz")
        For Each chipAddress In {3, 0}
            Answering(Sub() address.SelectedIndex = chipAddress)
            Assert.Equal(CByte(chipAddress), window.Run(Function() window.Dut().ChipAddress))
            ' The chip answers at the address its pins are strapped to, so a write lands.
            Dim ptat = window.Find(Of NumericUpDown)("nudPtatAdjust")
            Answering(Sub() ptat.Value = 5 - chipAddress)
            Assert.Equal(5 - chipAddress, (Chip()(5) >> 2) And 7)
            Assert.Contains(String.Format("0x{0:X2}                0x05", chipAddress), RegisterLog())
        Next
        window.Run(Sub() writeMHz.SelectedIndex = 4)
        Assert.Equal(2.0, window.Run(Function() window.Dut().WriteFrequencyMHz))
        Assert.Equal(2.0, window.Run(Function() window.Dut().ReadFrequencyMHz))
        ' 20 MHz is past the read list, whose last entry (10 MHz) is taken for reading.
        window.Run(Sub() writeMHz.SelectedIndex = 8)
        Assert.Equal(20.0, window.Run(Function() window.Dut().WriteFrequencyMHz))
        Assert.Equal("10.0", window.Run(Function() readMHz.Text))
        Assert.Equal(10.0, window.Run(Function() window.Dut().ReadFrequencyMHz))
        ' A new adapter selection configures the clocks again from the lists on the next open.
        Dim serials = window.Find(Of ComboBox)("cbAdapterSerialNumbers")
        window.Run(Sub() serials.SelectedIndex = -1)
        window.Run(Sub() serials.SelectedIndex = 0)
        Answering(Sub() window.Find(Of NumericUpDown)("nudPtatAdjust").Value = 4)
        Assert.Equal(10.0, window.Run(Function() window.Dut().ReadFrequencyMHz))
        Assert.Equal(20.0, window.Run(Function() window.Dut().ClockFrequencyMHz))
        window.Run(Sub() writeMHz.SelectedIndex = 3)
        Assert.Equal(1.0, window.Run(Function() window.Dut().ReadFrequencyMHz))
    End Sub

    <Fact>
    Public Sub Job04_DeviceTypeMakesItsDeviceShowsItsInfoAndF6506HidesReceive()
        Dim type = window.Find(Of ComboBox)("cbChipDeviceType")
        Dim receivePage = Member(Of TabPage)("tabPageReceive")
        Dim diagram = window.Find(Of PictureBox)("pbBlockDiagram")
        Dim f5xx8Diagram = window.Run(Function() diagram.Image)
        Try
            Dim boxes = Answering(Sub() type.SelectedItem = "F5288_2P5")
            Assert.Contains("recommended values", boxes.Single())
            Assert.StartsWith("F5288", window.Run(Function() window.Find(Of RichTextBox)("rtbDeviceInfo").Text))
            Assert.Equal(DEVICE.F5288_2P5, window.Run(Function() window.Dut().CurrentDevice))

            Answering(Sub() type.SelectedItem = "F6506_2P5")
            Assert.IsType(Of Global.F5xx8_DLL.F6506)(window.Dut())
            Assert.StartsWith("F6506", window.Run(Function() window.Find(Of RichTextBox)("rtbDeviceInfo").Text))
            Assert.NotSame(f5xx8Diagram, window.Run(Function() diagram.Image))
            Assert.False(window.Run(Function() window.Find(Of TabControl)("tabMainForm").TabPages.Contains(receivePage)))
            Assert.False(window.Run(Function() Member(Of ToolStripMenuItem)("ReceiveStripMenuItem").Visible OrElse Member(Of ToolStripMenuItem)("OpenRxGainLutMenuItem").Visible))
        Finally
            Answering(Sub() type.SelectedItem = "F5268_2P5")
        End Try
        Assert.True(window.Run(Function() window.Find(Of TabControl)("tabMainForm").TabPages.Contains(receivePage)))
        Assert.Equal(DEVICE.F5268_2P5, window.Run(Function() window.Dut().CurrentDevice))
        Assert.StartsWith("F5268", window.Run(Function() window.Find(Of RichTextBox)("rtbDeviceInfo").Text))
    End Sub

    <Fact>
    Public Sub Job05_AutoDetectChoosesThePartTheChipReports()
        Dim type = window.Find(Of ComboBox)("cbChipDeviceType")
        Try
            Environment.SetEnvironmentVariable("FTD2XX_STANDIN_PART", "F5288_2P5")
            Click("btnAutoDetectDevice")
            Assert.Equal("F5288_2P5", window.Run(Function() type.Text))
            Assert.Equal("0", window.Run(Function() window.Find(Of ComboBox)("cbChipAddress").Text))
            ' The probe's SPARE1 walk and the CHIP_ID read show in the register log.
            Assert.Contains("READ    0x00                0x08     0x0130", RegisterLog())
        Finally
            Environment.SetEnvironmentVariable("FTD2XX_STANDIN_PART", Nothing)
            Click("btnAutoDetectDevice")
        End Try
        Assert.Equal("F5268_2P5", window.Run(Function() type.Text))
    End Sub

    <Fact>
    Public Sub Job06_EveryControlWritesItsFieldAndTheDeviceUpdatesTheControls()
        Dim map = Member(Of Dictionary(Of String, List(Of String)))("controlDictionaryToField")
        Dim readOnlyFields = Member(Of Dictionary(Of String, List(Of String)))("controlDictionaryReadOnlyFields")
        For Each name In window.Run(Function() map.Keys.Where(Function(k) Not readOnlyFields.ContainsKey(k)).ToList())
            Dim ctrl = window.Run(Function() window.Form.Controls.Find(name, True).Single())
            If TypeOf ctrl Is Global.F5xx8.calneTia OrElse Not window.Run(Function() ctrl.Enabled) Then Continue For
            Dim field = window.Run(Function() map(name).Single())
            Dim value As Integer
            Answering(Sub()
                          If TypeOf ctrl Is NumericUpDown Then
                              Dim n = CType(ctrl, NumericUpDown)
                              n.Value = If(n.Value = n.Maximum, n.Minimum, n.Maximum) : value = CInt(n.Value)
                          ElseIf TypeOf ctrl Is ComboBox Then
                              Dim c = CType(ctrl, ComboBox)
                              c.SelectedIndex = If(c.SelectedIndex = c.Items.Count - 1, 0, c.Items.Count - 1) : value = c.SelectedIndex
                          Else
                              Dim c As Object = ctrl
                              c.Checked = Not c.Checked : value = If(c.Checked, 1, 0)
                          End If
                      End Sub)
            ' The device property's getter reads the register back from the chip.
            Assert.Equal(name & "=" & value, name & "=" & Convert.ToInt32(window.Run(Function() window.Dut().GetType().GetProperty(field).GetValue(window.Dut()))))
        Next

        ' Device to controls: a value set on the device reaches the control and its mirror.
        For Each bias As UShort In {1US, 0US}
            window.Run(Sub() window.Dut().MBIAS_EN = bias)
            Assert.Equal(bias = 1, window.Run(Function() Checkbox("chkLblMasterBiasEn").Checked))
            Assert.Equal(bias = 1, window.Run(Function() Checkbox("chkMasterBiasEn").Checked))
        Next
        window.Run(Sub() window.Dut().PTADJ = 2US)
        Assert.Equal(2D, window.Run(Function() window.Find(Of NumericUpDown)("nudPtatAdjust").Value))
        ' Both directions show in the bit-field log: the device's writes and its reads.
        Dim bitLog = window.Run(Function() Member(Of RichTextBox)("txtBitFieldLog").Text)
        Assert.Matches("WRITE .* MBIAS_EN", bitLog)
        Assert.Matches("READ .* TXH_PA_BIAS", bitLog)
    End Sub

    <Fact>
    Public Sub Job07_GainAndPhaseSlidersWithSyncAndGainTable()
        Dim gainH1 = window.Find(Of Global.F5xx8.calneTia)("zalnoriaTrkTxGainSetH1")
        Dim phaseV3 = window.Find(Of Global.F5xx8.calneTia)("zalnoriaTrkRxPhaseSetV3")
        Dim syncTxH = window.Find(Of CheckBox)("cbSyncTxHGain")
        Dim table = window.Find(Of CheckBox)("chkTxGainTableEnable")
        ' Phase: Rx V channel 3 (register 72) takes the slider in bits 15..8.
        For Each phase In {20, 8}
            Answering(Sub() phaseV3.Value = phase)
            MainWindow.WaitFor(Function() ((Chip()(72) >> 8) And &H3F) = phase, 5)
        Next
        ' A second slider moved within the send delay does not drop the first one's move.
        Answering(Sub()
                      phaseV3.Value = 28
                      window.Find(Of Global.F5xx8.calneTia)("zalnoriaTrkRxPhaseSetV2").Value = 16
                  End Sub)
        MainWindow.WaitFor(Function() ((Chip()(68) >> 8) And &H3F) = 16, 5)
        Assert.Equal(28, (Chip()(72) >> 8) And &H3F)
        ' Gain table on: the slider is a table index; with Sync, H1 drives H2 to H4 (registers
        ' 81, 85, 89, 93), whose sliders are disabled.
        Answering(Sub() syncTxH.Checked = True)
        Try
            Assert.False(window.Run(Function() window.Find(Of Global.F5xx8.calneTia)("zalnoriaTrkTxGainSetH4").Enabled))
            For Each index In {40, 12}
                Answering(Sub() gainH1.Value = index)
                Dim gain = window.Run(Function() window.Dut().TX_VGA_LUT(index))
                ' The deferred send's field loop must have ended before the sync box changes its lists.
                MainWindow.WaitFor(Function() {81, 85, 89, 93}.All(Function(r) (Chip()(r) And &HFF) = gain) AndAlso Not Member(Of Boolean)("CONTROL_CHANGED_VALUE"), 5)
                Assert.Equal(index, window.Run(Function() window.Find(Of Global.F5xx8.calneTia)("zalnoriaTrkTxGainSetH3").Value))
            Next
        Finally
            Answering(Sub() syncTxH.Checked = False)
        End Try
        Assert.True(window.Run(Function() window.Find(Of Global.F5xx8.calneTia)("zalnoriaTrkTxGainSetH4").Enabled))
        ' Gain table off: the slider is the gain word itself (steps of 4) and the correction box
        ' fills bits 1..0.
        Answering(Sub() table.Checked = False)
        Try
            Answering(Sub() window.Find(Of NumericUpDown)("nudTxGainCorrH").Value = 1)
            Answering(Sub() gainH1.Value = 200)
            MainWindow.WaitFor(Function() (Chip()(81) And &HFF) = (200 Or 1), 5)
            ' A typed value past the slider's range is refused with a message.
            Dim boxes = Answering(Sub()
                                      Dim entry = gainH1.Controls.Find("textBox1", True).Single()
                                      entry.Text = "300"
                                      GetType(Global.F5xx8.calneTia).GetMethod("textBox_Leave", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(gainH1, {entry, EventArgs.Empty})
                                  End Sub)
            Assert.Contains("The valid range is 0 to 252", boxes.Single())
            Assert.Equal(200, window.Run(Function() gainH1.Value))
        Finally
            Answering(Sub() table.Checked = True)
        End Try
    End Sub

    <Fact>
    Public Sub Job08_DirectionTogglesSetTheTrnBitsAndSlidersAutoStoreToTheTable()
        Dim vlut = Checkbox("chkLblTrxVlut")
        Dim trxV = Checkbox("chkLblTrxV")
        For Each transmit In {True, False}
            Answering(Sub() vlut.Checked = transmit)
            ' VLUT (register 1): TRN in bit 14, the table pointer 1022 (Tx) or 1023 (Rx) in bits 13..4.
            Assert.Equal(If(transmit, 1, 0), (Chip()(1) >> 14) And 1)
            Assert.Equal(If(transmit, 1022, 1023), (Chip()(1) >> 4) And &H3FF)
            Assert.Equal(transmit, window.Run(Function() trxV.Checked))
        Next
        ' The H toggle of the control bar writes H_TRN (CTRL_CFG, register 0) and mirrors to HLUT.
        For Each transmit In {True, False}
            Answering(Sub() Checkbox("chkLblTrxH").Checked = transmit)
            Assert.Equal(CUShort(If(transmit, 1, 0)), window.Run(Function() window.Dut().H_TRN))
            Assert.Equal(transmit, window.Run(Function() Checkbox("chkLblTrxHlut").Checked))
        Next
        ' Auto-store: a Tx V1 phase change is copied into table entry 1022 of channel 1, its gain
        ' as written: from the gain table, with none of the correction box's bits.
        Dim index = window.Run(Function() Enumerable.Range(0, 64).First(Function(i) (window.Dut().TX_VGA_LUT(i) And 3UI) <> 3UI))
        Answering(Sub() window.Find(Of Global.F5xx8.calneTia)("zalnoriaTrkTxGainSetV1").Value = index)
        MainWindow.WaitFor(Function() (Chip()(65) And &HFF) = window.Run(Function() window.Dut().TX_VGA_LUT(index)), 5)
        Dim correction = window.Find(Of NumericUpDown)("nudTxGainCorrV")
        Answering(Sub() correction.Value = 3)
        Dim phaseV1 = window.Find(Of Global.F5xx8.calneTia)("zalnoriaTrkTxPhaseSetV1")
        Answering(Sub() phaseV1.Value = 44)
        MainWindow.WaitFor(Function() ((Chip()(65) >> 8) And &HFC) = 44, 5)
        Dim entry = window.Run(Function() window.Dut().ReadLocalLut_Struct(1022, 0, LUT_SELECT.VERTICAL_LUT))
        Dim word = Chip()(65)
        Answering(Sub() correction.Value = 0)
        Assert.Equal(CByte(word >> 8), entry.phaseValue)
        Assert.Equal(CByte(word And &HFF), entry.gainValue)
    End Sub

    <Fact>
    Public Sub Job09_ProgramDefaultsWritesTheDefaultsAndWithFbsDataTheTable()
        Dim sendFbs = window.Find(Of CheckBox)("chkIncludeGainLUT")
        Chip()(5) = 0
        Chip()(37) = 0
        Click("btnSetDefaults")
        ' F5268 defaults: MBIAS = SCTAT_CTRL 8, PTAT2_SLOPE 4, PTADJ 6, VBG_SEL 1.
        Assert.Equal(&H809AUS, Chip()(5))
        Assert.Equal(window.Run(Function() window.Dut().GetClassVariableValue("TXV_PA_BIAS")), Chip()(37) And &HF)
        Assert.Equal(6D, window.Run(Function() window.Find(Of NumericUpDown)("nudPtatAdjust").Value))

        ' Send FBS Data also programs the default table (H polarity, channel 3, entry 7 here).
        Dim slot = (1 * 4 + 2) * 1024 + 7
        Dim expected = Member(Of Global.F5xx8.f5xx8_FastBeamSteeringLut)("fbsLut").GetLookupTableEntry(7US, CByte(1), CByte(2))
        For Each withTable In {False, True}
            Lut("phase")(slot) = CByte(expected.phaseValue Xor &H55)
            window.Run(Sub() sendFbs.Checked = withTable)
            Click("btnSetDefaults")
            Assert.Equal(withTable, Lut("phase")(slot) = expected.phaseValue)
        Next
        window.Run(Sub() sendFbs.Checked = False)
    End Sub

    <Fact>
    Public Sub Job10_WriteAllAndReadAllMoveEveryControlToAndFromTheChip()
        Dim ptat = window.Find(Of NumericUpDown)("nudPtatAdjust")
        Dim bias = window.Find(Of NumericUpDown)("nudTxPaBiasH")
        ' Read all: the chip's values reach the controls.
        Click("btnSetDefaults")
        Chip()(5) = (Chip()(5) And Not &H1CUS) Or (3US << 2)
        Chip()(53) = (Chip()(53) And Not &HFUS) Or 9US
        Click("btnReadAllBitField")
        Assert.Equal(3D, window.Run(Function() ptat.Value))
        Assert.Equal(9D, window.Run(Function() bias.Value))
        Chip()(5) = (Chip()(5) And Not &H1CUS) Or (7US << 2)
        Menu("UpdateControlsFromDeviceToolStripMenuItem")
        Assert.Equal(7D, window.Run(Function() ptat.Value))
        ' Write all: the controls' values reach the chip.
        Dim before = CType(Chip().Clone(), UShort())
        Chip()(5) = 0
        Chip()(53) = 0
        Click("btnUpdateAllRegister")
        Assert.Equal(before, Chip())
        ' On the Register Log tab, shown by that click, both buttons stand side by side in its button row.
        Dim buttons = window.Run(Function() {"btnReadAllRegister", "btnUpdateAllRegister"}.Select(Function(n) window.Find(Of Button)(n).Bounds).ToArray())
        Assert.Equal(buttons(0).Top, buttons(1).Top)
        Assert.False(buttons(0).IntersectsWith(buttons(1)))
        ' A chip value past a control's range (PD_BIAS_PROF 3, box up to 2) is reported, and the
        ' window keeps writing afterwards.
        Chip()(7) = Chip()(7) Or &H60US
        Assert.Contains("Exception in reading hardware", Click("btnReadAllBitField").Single())
        Answering(Sub() ptat.Value = 1)
        Assert.Equal(1, (Chip()(5) >> 2) And 7)
        Click("btnSetDefaults")
    End Sub

    <Fact>
    Public Sub Job11_ToggleStrobeAndResetPulseTheirAdapterLines()
        ' The lines are bits 0 (strobe, ends low) and 2 (reset, ends high) of the adapter's high bus.
        Dim channelA = CType(GetType(Global.F5xx8_DLL.FTD2XX.FTDI).GetField("channels", BindingFlags.NonPublic Or BindingFlags.Static).GetValue(Nothing), Array).GetValue(0)
        Dim highBus = Function() CByte(channelA.GetType().GetField("HighBus").GetValue(channelA))
        Click("btnToggleStrobeGPIO")
        window.Run(Sub() window.Dut().SetStrobeLine(True))
        Assert.Equal(1, highBus() And 1)
        Click("btnToggleStrobeGPIO")
        Assert.Equal(0, highBus() And 1)
        ' Reset answered No does nothing; Yes then No pulses reset and reads the chip back.
        window.Run(Sub() window.Dut().SetResetLine(False))
        Assert.Single(Click("btnToggleResetGPIO", "No"))
        Assert.Equal(0, highBus() And 4)
        Chip()(5) = (Chip()(5) And Not &H1CUS) Or (5US << 2)
        Dim boxes = Click("btnToggleResetGPIO", "Yes", "No")
        Assert.Equal(4, highBus() And 4)
        Assert.Contains("Reset complete.", boxes.Last())
        Assert.Equal(5D, window.Run(Function() window.Find(Of NumericUpDown)("nudPtatAdjust").Value))
        ' Yes and Yes program the defaults.
        boxes = Click("btnToggleResetGPIO", "Yes", "Yes")
        Assert.Contains("Programming complete.", boxes.Last())
        Assert.Equal(&H809AUS, Chip()(5))
    End Sub

    <Fact>
    Public Sub Job12_ReadModifyWriteVerifyAndSyncOnAddressChange()
        Dim masterBias = Checkbox("chkMasterBiasEn")
        Dim ptat = window.Find(Of NumericUpDown)("nudPtatAdjust")
        ' Read-modify-write keeps a field changed on the chip behind the window's back.
        For Each rmw In {True, False}
            Menu("ReadModifyWriteMenuItem")
            Assert.Equal(rmw, window.Run(Function() window.Dut().READ_MODIFY_WRITE))
            Dim cached = window.Run(Function() window.Dut().GetClassVariableValue("SCTAT_EN"))
            Chip()(5) = Chip()(5) And Not &H100US Or CUShort((1 - cached) << 8)
            Answering(Sub() masterBias.Checked = Not masterBias.Checked)
            Assert.Equal(If(rmw, 1 - cached, cached), (Chip()(5) >> 8) And 1)
        Next
        ' Verify: each write is read back, and both show in the register log.
        Menu("VerifyEveryWriteToolStripMenuItem")
        Try
            Assert.True(window.Run(Function() window.Dut().READBACK_EVERY_WRITE))
            Answering(Sub() ptat.Value = If(ptat.Value = 4, 3, 4))
            Dim log = RegisterLog().Split({vbLf}, StringSplitOptions.RemoveEmptyEntries)
            Dim word = String.Format("0x05     0x{0:X4}", Chip()(5))
            Assert.Contains("WRITE", log(log.Length - 2))
            Assert.Contains(word, log(log.Length - 2))
            Assert.Contains("READ", log.Last())
            Assert.Contains(word, log.Last())
        Finally
            Menu("VerifyEveryWriteToolStripMenuItem")
        End Try
        Assert.False(window.Run(Function() window.Dut().READBACK_EVERY_WRITE))
        ' Sync on address change reads the chip into the controls after the write/read test.
        Dim address = window.Find(Of ComboBox)("cbChipAddress")
        Menu("SyncDutOnSpiAddrChangeMenuItem")
        Try
            Chip()(5) = (Chip()(5) And Not &H1CUS) Or (2US << 2)
            Answering(Sub() address.SelectedIndex = 6)
            Assert.Equal(2D, window.Run(Function() ptat.Value))
            ' With no adapter chosen the test fails: the option is refused with a message.
            window.Run(Sub() window.Find(Of ComboBox)("cbAdapterSerialNumbers").SelectedIndex = -1)
            Dim boxes = Answering(Sub() address.SelectedIndex = 0)
            Assert.Contains("Unable to communicate with the device at SPI Address 0", boxes.Single())
            Assert.False(window.Run(Function() Member(Of ToolStripMenuItem)("SyncDutOnSpiAddrChangeMenuItem").Checked))
        Finally
            window.Run(Sub() window.Find(Of ComboBox)("cbAdapterSerialNumbers").SelectedIndex = 0)
            Answering(Sub() address.SelectedIndex = 1)
            Answering(Sub() address.SelectedIndex = 0)
        End Try
    End Sub

    <Fact>
    Public Sub VerifiedWriteIsSentOnceAndAMismatchIsReported()
        Dim dut = OpenDevice(New Global.F5xx8_DLL.F5xx8())
        Dim events As New List(Of String)
        AddHandler dut.RegisterWritten, Sub(s, a, v) events.Add(String.Format("W{0}={1}", a, v))
        AddHandler dut.RegisterRead, Sub(s, a, v) events.Add(String.Format("R{0}={1}", a, v))
        dut.READBACK_EVERY_WRITE = True
        dut.WriteRegister(&H11UI, 5UI)
        Assert.Equal({"W17=5", "R17=5"}, events)
        ' The chip keeps CHIP_ID whatever is written: five attempts, then the readback error.
        events.Clear()
        Dim ex = Assert.Throws(Of Exception)(Sub() dut.WriteRegister(8UI, &H1234UI))
        Assert.Contains("Readback error on register address 0x08", ex.Message)
        Assert.Equal(5, events.Where(Function(e) e.StartsWith("W8=")).Count())
        dut.Close()
    End Sub

End Class
