Imports System.IO
Imports System.Reflection
Imports System.Text.RegularExpressions
Imports System.Windows.Forms

''' <summary>
''' Jobs 13 to 24 driven through Form1 as a user drives them: menu items and buttons are clicked,
''' file dialogs are filled in and message boxes answered. Input files are written to a temp folder.
''' </summary>
Public Class FileJobTests
    Implements IClassFixture(Of MainWindow), IDisposable

    ''' <summary>
    ''' Shared by every test in the class through the xUnit class fixture, so state one test leaves
    ''' on the form carries into later tests; several tests put controls back at their end for that
    ''' reason.
    ''' </summary>
    Private ReadOnly window As MainWindow
    ''' <summary>
    ''' xUnit builds a new instance of the class for each test, so each test gets its own randomly
    ''' named folder under the temp path.
    ''' </summary>
    Private ReadOnly folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())

    Public Sub New(window As MainWindow)
        Me.window = window
        Directory.CreateDirectory(folder)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Removes the folder recursively, with every settings file, table and log a test wrote
        ' into it.
        Directory.Delete(folder, True)
    End Sub

    ''' <summary>Brings the button's tab pages to the front, as a user does, and clicks it.</summary>
    Private Sub Press(button As String, Optional wait As Boolean = True)
        ' Built as one action so that the tab selection and the click both run on the form's
        ' thread.
        Dim work As Action = Sub()
                                 Dim c As Control = window.Find(Of Button)(button)
                                 ' Walks up from the button to the form, selecting each tab page
                                 ' on the way in its parent tab control; a WinForms button ignores
                                 ' PerformClick unless it can be selected, which needs it to be
                                 ' visible.
                                 While c IsNot Nothing
                                     If TypeOf c Is TabPage AndAlso TypeOf c.Parent Is TabControl Then CType(c.Parent, TabControl).SelectedTab = CType(c, TabPage)
                                     c = c.Parent
                                 End While
                                 window.Find(Of Button)(button).PerformClick()
                             End Sub
        ' With wait, the click runs to completion before Press returns; without it, the click is
        ' only posted, so a handler that opens a modal dialog or message box does not block the
        ' test, which then answers it.
        If wait Then window.Run(work) Else window.Form.BeginInvoke(work)
    End Sub

    ''' <summary>Types a file name into the file dialog with this title and presses its button.</summary>
    Private Sub ChooseFile(title As String, fileName As String, button As String)
        Dim dialog = window.OpenForm(title)
        dialog.Invoke(Sub()
                          ' Picks the file name box: a control of exactly ComboBox type, not a
                          ' subclass, whose text has no "(*." filter pattern, which rules out the
                          ' file type list.
                          dialog.Controls.OfType(Of ComboBox)().First(Function(c) c.GetType() Is GetType(ComboBox) AndAlso Not c.Text.Contains("(*.")).Text = fileName
                          ' Then clicks the button with the given caption, such as Save or Open,
                          ' which closes the dialog.
                          dialog.Controls.OfType(Of Button)().First(Function(b) b.Text = button).PerformClick()
                      End Sub)
    End Sub

    ''' <summary>
    ''' Opens the board before each read, because the board can be closed between user actions, and
    ''' runs both steps on the form's thread.
    ''' </summary>
    Private Function Register(address As UInteger) As UInteger
        Return window.Run(Function()
                              window.Form.OpenBoard(Nothing)
                              Return window.Dut().ReadRegister(address)
                          End Function)
    End Function

    <Fact>
    Public Sub Job13_SettingsFileSavedEditedAndLoadedProgramsTheDeviceAndRegistersSaveToCsv()
        Dim saved = Path.Combine(folder, "saved.xml")
        ' The menu click is started without waiting, because it opens the file dialog that the
        ' next line fills in.
        window.StartClick("SaveSettingsFileMenuItem")
        ChooseFile("Select the path and enter a filename for the device settings file to save:", saved, "Save")
        window.Answer("Setings File Save Completed", "OK")
        Dim edited = Path.Combine(folder, "edited.xml")
        ' Edits the saved XML text: the TXV_PHASE_CTRL_1 element gets 17 and RXH_PHASE_CTRL_3 gets
        ' 99, whatever numbers they held; \d+ followed by < matches only a whole element value.
        File.WriteAllText(edited, Regex.Replace(Regex.Replace(File.ReadAllText(saved), "<TXV_PHASE_CTRL_1>\d+<", "<TXV_PHASE_CTRL_1>17<"), "<RXH_PHASE_CTRL_3>\d+<", "<RXH_PHASE_CTRL_3>99<"))
        window.StartClick("OpenSettingsFileMenuItem")
        ChooseFile("Select the device settings file to load:", edited, "Open")
        window.Answer("DUT Settings File Load Completed", "OK")
        Dim csv = Path.Combine(folder, "registers.csv")
        window.StartClick("SaveRegistersMenuItem")
        ChooseFile("Select the path and enter a filename for the register value file to save:", csv, "Save")
        window.Answer("Register values File Save Completed", "OK")
        ' The file is one line longer than its 128 register rows, so the row for address n sits at
        ' index 1 + n.
        Dim lines = File.ReadAllLines(csv)
        Assert.Equal(129, lines.Length)
        ' Register 0x41 shows 0x11, which is the 17 written to TXV_PHASE_CTRL_1.
        Assert.StartsWith("0x41,0x11", lines(1 + &H41))
        ' RXH_PHASE_CTRL is six bits wide, so 99 keeps 35 and leaves the correction bits alone.
        Assert.StartsWith("0x58,0x23", lines(1 + &H58))
        ' An empty field stops the load; the code then reloads the defaults.
        File.WriteAllText(edited, File.ReadAllText(edited).Replace("<RXH_PHASE_CTRL_3>99<", "<RXH_PHASE_CTRL_3><"))
        window.StartClick("OpenSettingsFileMenuItem")
        ChooseFile("Select the device settings file to load:", edited, "Open")
        ' A failed load raises two boxes in this order, the XML error and then the file load
        ' error, and each is answered before the next one.
        window.Answer("Error loading XML file", "OK")
        window.Answer("File Load Error", "OK")
        ' Polls register 0x58 until nothing is set above its low byte, then expects the same of
        ' register 0x41.
        MainWindow.WaitFor(Function() Register(&H58UI) >> 8 = 0UI)
        Assert.Equal(0UI, Register(&H41UI) >> 8)
    End Sub

    <Fact>
    Public Sub Job14_GainTablesLoadIntoTheDeviceAndAShortTableIsRefused()
        Dim tx = Path.Combine(folder, "tx.csv")
        ' The tx table has a comment header and 30 rows, index 0 to 29, with gain i * 3 + 7.
        File.WriteAllLines(tx, {"# index,gain"}.Concat(Enumerable.Range(0, 30).Select(Function(i) $"{i},{i * 3 + 7}")))
        Dim rx = Path.Combine(folder, "rx.csv")
        ' The rx table has 20 rows and no header.
        File.WriteAllLines(rx, Enumerable.Range(0, 20).Select(Function(i) $"{i},{i}"))
        ' Read before the load, so the refusal can be shown to leave the rx table size unchanged.
        Dim rxSize = window.Run(Function() window.Dut().RX_VGA_LUT_SIZE)
        ' The slider is set to 0 before the load; afterwards it reads 29, the last index of the
        ' 30-row table.
        window.Run(Sub() window.Find(Of Global.F5xx8.calneTia)("zalnoriaTrkTxGainSetV1").Value = 0)
        Threading.Thread.Sleep(1000)
        window.StartClick("OpenTxGainLutMenuItem")
        ChooseFile("Select the tx gain lookup table to load:", tx, "Open")
        window.Answer("Tx Gain lookup table load completed", "OK")
        Assert.Equal(29, window.Run(Function() window.Find(Of Global.F5xx8.calneTia)("zalnoriaTrkTxGainSetV1").Value))
        ' The low byte of register 0x41 then holds the gain of row 29: 29 * 3 + 7 = 94.
        Assert.Equal(CUInt(29 * 3 + 7), Register(&H41UI) And &HFFUI)
        ' A full table again, so the defaults' index 63 stays in range for the other jobs.
        File.WriteAllLines(tx, Enumerable.Range(0, 64).Select(Function(i) $"{i},{i * 3 + 7}"))
        window.StartClick("OpenTxGainLutMenuItem")
        ChooseFile("Select the tx gain lookup table to load:", tx, "Open")
        window.Answer("Tx Gain lookup table load completed", "OK")
        ' With 64 rows the register holds the gain of row 63, 63 * 3 + 7 = 196, which still fits
        ' the eight-bit field.
        Assert.Equal(CUInt(63 * 3 + 7), Register(&H41UI) And &HFFUI)
        window.StartClick("OpenRxGainLutMenuItem")
        ChooseFile("Select the rx gain lookup table to load:", rx, "Open")
        ' The refused rx table brings an untitled box first and then one titled "Rx Gain table not
        ' loaded".
        window.Answer("", "OK")
        window.Answer("Rx Gain table not loaded", "OK")
        Assert.Equal(rxSize, window.Run(Function() window.Dut().RX_VGA_LUT_SIZE))
    End Sub

    <Fact>
    Public Sub Job15_FastBeamSteeringTableLoadsAndProgramsAfterTheBoardWasClosed()
        Dim fbs = Path.Combine(folder, "fbs.csv")
        ' Rows run over table p (0, 1), then channel c (0 to 3), then index i (0 to 1023), 8192
        ' rows in all, each as index, p, channel, phase, gain; the mod 256 keeps both values
        ' within a byte.
        File.WriteAllLines(fbs, From p In Enumerable.Range(0, 2), c In Enumerable.Range(0, 4), i In Enumerable.Range(0, 1024)
                                Select $"{i},{p},{c},{(i * 3 + c * 7 + p * 11) Mod 256},{(i + c * 2 + p * 5) Mod 256}")
        window.StartClick("OpenFastBeamSteeringLutMenuItem")
        ChooseFile("Select the fast beam steering lookup table to load:", fbs, "Open")
        window.Answer("Fast Beam Steering lookup table load completed", "OK")
        ' A file the reader refuses (row 101 has four columns) leaves the good table in use.
        Dim bad = Path.Combine(folder, "bad.csv")
        ' Zero-based row 100 is p 0, channel 0, index 100, and is cut down to four columns.
        File.WriteAllLines(bad, File.ReadAllLines(fbs).Select(Function(line, n) If(n = 100, "100,0,0,5", line)))
        window.StartClick("OpenFastBeamSteeringLutMenuItem")
        ChooseFile("Select the fast beam steering lookup table to load:", bad, "Open")
        ' The refused file raises two untitled boxes, answered in turn.
        window.Answer("", "OK")
        window.Answer("", "OK")
        ' Close and the menu click run in one call on the form's thread, so the programming item
        ' is clicked while the board is closed.
        window.Run(Sub()
                       ' The idle timer closes the board between user actions.
                       window.Dut().Close()
                       window.Item("ProgramFbsLutToolStripMenuItem").PerformClick()
                   End Sub)
        For Each e In {(Index:=0UI, Hv:=LUT_SELECT.HORIZONTAL_LUT, Ch:=2), (Index:=900UI, Hv:=LUT_SELECT.VERTICAL_LUT, Ch:=3)}
            ' Each entry is read back from the device, and the expected values reuse the file's
            ' formulas with the LUT_SELECT value in the table column; for index 0, channel 2, the
            ' phase expected is (14 + 11 * table) mod 256.
            Dim entry = window.Run(Function() window.Dut().ReadLocalLut_Struct(e.Index, CByte(e.Ch), e.Hv))
            Assert.Equal(CByte((e.Index * 3 + e.Ch * 7 + e.Hv * 11) Mod 256), entry.phaseValue)
            Assert.Equal(CByte((e.Index + e.Ch * 2 + e.Hv * 5) Mod 256), entry.gainValue)
        Next
    End Sub

    <Fact>
    Public Sub Job16_EntrySelectReadsTheSramEntryAndGlobalToggleRunsAndEnds()
        window.Run(Sub()
                       window.Form.OpenBoard(Nothing)
                       ' Channel byte 2 is zero-based, and its entry shows in the text boxes named
                       ' Ch3.
                       window.Dut().WriteLutLocal(7UI, CByte(2), LUT_SELECT.HORIZONTAL_LUT, New LutEntry With {.phaseValue = 33, .gainValue = 44})
                       window.Find(Of CheckBox)("chkEnableBitFieldLog").Checked = True
                       window.Find(Of RadioButton)("rbFbsSelectLocal").Checked = True
                       window.Find(Of RadioButton)("rbFbsSelectHorizontal").Checked = True
                       window.Find(Of CheckBox)("chkFbsReadSRAM").Checked = True
                       ' Once index 7 is chosen with local, horizontal and SRAM read selected, the
                       ' Ch3 boxes show the 33 and 44 written above.
                       window.Find(Of Global.F5xx8.calneTia)("zalnoriaTrkFbsSelectIndex").Value = 7
                       Assert.Equal("33", window.Find(Of TextBox)("txtFbsSelectPhaseCh3").Text)
                       Assert.Equal("44", window.Find(Of TextBox)("txtFbsSelectGainCh3").Text)
                       window.Find(Of RadioButton)("rbFbsSelectGlobal").Checked = True
                       ' Enabling the global toggle locks the index slider; ending the toggle
                       ' unlocks it and disables the toggle-now button.
                       window.Find(Of Global.F5xx8.checkBoxWithLabel)("chkLblToggleEnable").Checked = True
                       Assert.False(window.Find(Of Global.F5xx8.calneTia)("zalnoriaTrkFbsSelectIndex").Enabled)
                       Press("btnFbsToggleNow")
                       Press("btnFbsToggleEnd")
                       Assert.False(window.Find(Of Button)("btnFbsToggleNow").Enabled)
                       Assert.True(window.Find(Of Global.F5xx8.calneTia)("zalnoriaTrkFbsSelectIndex").Enabled)
                       ' The global run is traced in the bit field log, which was enabled above.
                       Assert.Contains("GLOBAL FAST BEAM", window.Find(Of RichTextBox)("txtBitFieldLog").Text)
                       ' The toggle and the local selection are put back for the other tests that
                       ' share this window.
                       window.Find(Of Global.F5xx8.checkBoxWithLabel)("chkLblToggleEnable").Checked = False
                       window.Find(Of RadioButton)("rbFbsSelectLocal").Checked = True
                   End Sub)
    End Sub

    <Fact>
    Public Sub Job17_SramEditTableReadsEditsProgramsAndCancelsAndStatusReads()
        window.Run(Sub()
                       Dim dut = window.Dut()
                       window.Form.OpenBoard(Nothing)
                       For ch As Byte = 0 To 3
                           ' Channel byte ch gets phase 10 + ch and gain 20 + ch at vertical index
                           ' 2.
                           dut.WriteLutLocal(2UI, ch, LUT_SELECT.VERTICAL_LUT, New LutEntry With {.phaseValue = CByte(10 + ch), .gainValue = CByte(20 + ch)})
                       Next
                       window.Find(Of CheckBox)("chkFbsEditEn").Checked = True
                       window.Find(Of RadioButton)("rbFbsEditVertical").Checked = True
                       window.Find(Of NumericUpDown)("nudFbsEditIdx").Value = 2
                       ' The edit boxes count channels from 1: Ch2 is byte 1 with phase 11, and
                       ' Ch4 is byte 3 with gain 23.
                       Assert.Equal("11", window.Find(Of TextBox)("txtFbsEditPhaseCh2").Text)
                       Assert.Equal("23", window.Find(Of TextBox)("txtFbsEditGainCh4").Text)
                       window.Find(Of TextBox)("txtFbsEditPhaseCh1").Text = "200"
                       Press("btnFbsEditProgramSend")
                       ' The Ch1 box maps to channel byte 0, so sending writes 200 there.
                       Assert.Equal(CByte(200), dut.ReadLocalLut_Struct(2UI, CByte(0), LUT_SELECT.VERTICAL_LUT).phaseValue)
                       window.Find(Of TextBox)("txtFbsEditPhaseCh2").Text = "99"
                       Press("btnFbsEditCancel")
                       ' Cancel drops the unsent 99 in Ch2 and shows the device values again,
                       ' while Ch1 keeps the 200 already programmed.
                       Assert.Equal("11", window.Find(Of TextBox)("txtFbsEditPhaseCh2").Text)
                       Assert.Equal("200", window.Find(Of TextBox)("txtFbsEditPhaseCh1").Text)
                       ' Editing is turned off again for the tests that follow.
                       window.Find(Of CheckBox)("chkFbsEditEn").Checked = False
                       ' BIST: SRAM_ERR is bit 5 and SRAM_DONE bit 4.
                       dut.WriteRegister(9UI, &H20UI)
                       ' Register 10 holds the CRC result that the third button reads.
                       dut.WriteRegister(10UI, &HABCDUI)
                       Press("btnReadSramError")
                       Press("btnReadSramDone")
                       Press("btnReadSramCRC")
                       Assert.Equal(1D, window.Find(Of NumericUpDown)("nudSramErrors").Value)
                       Assert.Equal(0D, window.Find(Of NumericUpDown)("nudSramDone").Value)
                       Assert.Equal(CDec(&HABCD), window.Find(Of NumericUpDown)("nudSramResult").Value)
                   End Sub)
    End Sub

    <Fact>
    Public Sub Job18_TemperatureReadoutUsesSlopeAndOffsetAndPowersTheSensorDown()
        window.Run(Sub()
                       Dim dut = window.Dut()
                       window.Find(Of Global.F5xx8.checkBoxWithLabel)("chkLblMasterBiasEn").Checked = True
                       window.Form.OpenBoard(Nothing)
                       ' DATA_ADC_17 (core sensor): ADC_DONE bit 10, ADC_VALUE 512.
                       dut.WriteRegister(112UI, &H600UI)
                       window.Find(Of TextBox)("txtSensorSlopeTempCore").Text = "0.5"
                       window.Find(Of TextBox)("txtSensorOffsetTempCore").Text = "-40"
                       Press("btnSensorMeasTempCore")
                       Assert.Equal("512", window.Find(Of TextBox)("txtSensorDigValTempCore").Text)
                       ' The shown value is 512 * 0.5 - 40 = 216, written with one decimal.
                       Assert.Equal("216.0", window.Find(Of TextBox)("txtSensorValTempCore").Text)
                       ' After the measurement, the sensor and oscillator enables read back 0.
                       Assert.Equal(0US, dut.TSENS_EN)
                       Assert.Equal(0US, dut.OSC_EN)
                   End Sub)
    End Sub

    <Fact>
    Public Sub Job19_PowerDetectorReadoutAndPcmDataReadButtons()
        window.Run(Sub()
                       Dim dut = window.Dut()
                       window.Find(Of Global.F5xx8.checkBoxWithLabel)("chkLblMasterBiasEn").Checked = True
                       window.Form.OpenBoard(Nothing)
                       ' DATA_ADC_3 (V3 detector) holds 512; DATA_PCM1-3 are registers 21 to 23.
                       dut.WriteRegister(98UI, &H200UI)
                       ' One multi-word write from register 21 fills registers 21, 22 and 23 with
                       ' 0x123, 0x456 and 0x789.
                       dut.WriteRegister(21UI, New UInteger() {&H123UI, &H456UI, &H789UI})
                       window.Find(Of TextBox)("txtSensorSlopePDetV3").Text = "20.12"
                       window.Find(Of TextBox)("txtSensorOffsetPDetV3").Text = "1.005"
                       Press("btnSensorAdcMeasPdetV3")
                       Assert.Equal("512", window.Find(Of TextBox)("txtSensorDigValPDetV3").Text)
                       ' The value calibrated from 512 with this slope and offset is shown with
                       ' two decimals.
                       Assert.Equal("17.10", window.Find(Of TextBox)("txtSensorCalValPDetV3").Text)
                       Press("btnReadPcmData2")
                       Press("btnReadPcmData3")
                       Assert.Equal(CDec(&H456), window.Find(Of NumericUpDown)("nudPcmData2").Value)
                       Assert.Equal(CDec(&H789), window.Find(Of NumericUpDown)("nudPcmData3").Value)
                       ' Only the second and third read buttons are pressed, so the first box
                       ' keeps 0 though register 21 holds 0x123.
                       Assert.Equal(0D, window.Find(Of NumericUpDown)("nudPcmData1").Value)
                   End Sub)
    End Sub

    <Fact>
    Public Sub Job20_HiddenRegisterTabReadsWritesReadsAllAndClearsByName()
        window.Run(Sub()
                       ' OnKeyDown is protected on Form, so reflection calls it to deliver
                       ' Ctrl+Alt+Shift+D, after which the main tab control holds the register
                       ' tab.
                       GetType(Form).GetMethod("OnKeyDown", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(window.Form, {New KeyEventArgs(Keys.D Or Keys.Control Or Keys.Alt Or Keys.Shift)})
                       Assert.True(window.Find(Of TabControl)("tabMainForm").TabPages.Contains(window.Find(Of TabPage)("tabAdvRegRw")))
                       Dim names = window.Find(Of ComboBox)("cbRegisterNames")
                       ' Choosing a name fills the address box, and CRC_RESULT gives 10.
                       names.SelectedIndex = names.Items.IndexOf("CRC_RESULT")
                       Assert.Equal(10D, window.Find(Of NumericUpDown)("nudRegAddr").Value)
                       window.Find(Of NumericUpDown)("nudRegValue").Value = &H1234
                       Press("btnWriteRegister")
                       Assert.Equal(&H1234UI, window.Dut().ReadRegister(10UI))
                       window.Find(Of NumericUpDown)("nudRegValue").Value = 0
                       Press("btnReadRegister")
                       Assert.Equal(CDec(&H1234), window.Find(Of NumericUpDown)("nudRegValue").Value)
                       Dim log = window.Find(Of RichTextBox)("txtRegisterRdWrLog")
                       ' Each read or write is logged as the register name, spaces and the value
                       ' in hex.
                       Assert.Contains("CRC_RESULT     0x1234", log.Text)
                       Press("btnReadAllRawRegisters")
                       ' Read all logs the address constant names, with REG_ and _ADDR around the
                       ' register name.
                       Assert.Contains("REG_CRC_RESULT_ADDR     0x1234", log.Text)
                       Press("btnClearDebugRegLog")
                       Assert.Equal("", log.Text)
                   End Sub)
    End Sub

    <Fact>
    Public Sub Job21_LogsShowRegisterEventsIncludingWriteErrorsAndSaveAndClear()
        ' Looked up once here, then read inside the Run calls and in the final poll on the form's
        ' thread.
        Dim log = window.Find(Of RichTextBox)("txtRegisterLog")
        window.Run(Sub()
                       Dim dut = window.Dut()
                       window.Find(Of CheckBox)("chkEnableRegLog").Checked = True
                       window.Form.OpenBoard(Nothing)
                       dut.WriteRegister(&H21UI, &H55UI)
                       dut.WriteRegister(&H22UI, &H66UI)
                       dut.ReadRegister(&H21UI)
                       ' Write and read lines give the operation, chip address 0x00, register 0x21
                       ' and value 0x0055; these come from library calls, not the form, yet still
                       ' reach the log.
                       Assert.Contains("WRITE    0x00                0x21     0x0055", log.Text)
                       Assert.Contains("READ    0x00                0x21     0x0055", log.Text)
                       ' Register 8 (CHIP_ID) never reads back what is written to it on the register tab.
                       GetType(Form).GetMethod("OnKeyDown", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(window.Form, {New KeyEventArgs(Keys.D Or Keys.Control Or Keys.Alt Or Keys.Shift)})
                       ' The menu item toggles verify on; a second click below turns it off again
                       ' for the tests that share this window.
                       window.Item("VerifyEveryWriteToolStripMenuItem").PerformClick()
                       window.Find(Of NumericUpDown)("nudRegAddr").Value = 8
                       window.Find(Of NumericUpDown)("nudRegValue").Value = &H1234
                   End Sub)
        ' Not waited on: the failed verify opens a message box that holds the click handler until
        ' the next line answers it.
        Press("btnWriteRegister", False)
        window.Answer("", "OK")
        window.Run(Sub()
                       window.Item("VerifyEveryWriteToolStripMenuItem").PerformClick()
                       Assert.True(window.Form.Visible)
                       ' The failed verify is logged as WRITE_ERROR with chip 0x00 and register
                       ' 0x08.
                       Assert.Contains("WRITE_ERROR    0x00                 0x08", log.Text)
                   End Sub)
        Dim saved = Path.Combine(folder, "register-log.txt")
        ' Posted, because the handler opens a file dialog that ChooseFile then fills in.
        Press("btnSaveRegisterLog", False)
        ChooseFile("Select the path and enter the filename for the log file contents", saved, "Save")
        window.Answer("File Save Completed", "OK")
        ' The saved file holds the logged register traffic, such as the 0x55 written to 0x21.
        Assert.Contains("0x21     0x0055", File.ReadAllText(saved))
        Press("btnClearRegisterLog", False)
        ' Clearing asks for confirmation first; the poll waits until the log is empty after Yes.
        window.Answer("Confirm Clear of Log", "Yes")
        MainWindow.WaitFor(Function() window.Run(Function() log.Text) = "")
    End Sub

    <Fact>
    Public Sub Job22_PresetsSetStandbyTxMaxGainAndRxMaxGain()
        window.Run(Sub()
                       Dim dut = window.Dut()
                       ' Standby clears the V enable check box, keeps master bias on, and leaves
                       ' V_EN at 0 on the device.
                       window.Item("StandbyToolStripMenuItem").PerformClick()
                       Assert.False(window.Find(Of Global.F5xx8.checkBoxWithLabel)("chkLblVEn").Checked)
                       Assert.True(window.Find(Of Global.F5xx8.checkBoxWithLabel)("chkLblMasterBiasEn").Checked)
                       Assert.Equal(0US, dut.V_EN)
                       window.Item("EnableTxHV14MaxGainToolStripMenuItem").PerformClick()
                       ' The tx max gain preset sets both enables and both TRN fields to 1.
                       Assert.Equal({1US, 1US, 1US, 1US}, {dut.V_EN, dut.H_EN, dut.V_TRN, dut.H_TRN})
                       window.Item("EnableRxAllHVMaxGainToolStripMenuItem").PerformClick()
                       ' The rx max gain preset keeps both enables at 1 but clears both TRN
                       ' fields.
                       Assert.Equal({1US, 1US, 0US, 0US}, {dut.V_EN, dut.H_EN, dut.V_TRN, dut.H_TRN})
                   End Sub)
    End Sub

    <Fact>
    Public Sub Job23_HelpAboutDialogsAndWebLink()
        window.StartClick("AboutToolStripMenuItem")
        window.Answer("Tx/Rx Beamforming Evaluation Software Evaluation Software", "OK")
        window.StartClick("InstallIODriversToolStripMenuItem")
        Dim drivers = window.OpenForm("Elmerex USB Driver Help")
        ' The driver help form is closed through its btnClose button, which is searched for in
        ' nested containers too.
        drivers.Invoke(Sub() CType(drivers.Controls.Find("btnClose", True)(0), Button).PerformClick())
        window.StartClick("EVBConnectionsToolStripMenuItem")
        Dim connections = window.OpenForm("Elmerex F5xx8 Evaluation Hardware Connection Help")
        connections.Invoke(Sub() CType(connections.Controls.Find("Button1", True)(0), Button).PerformClick())
        ' Waits until both help forms are gone and only the main form stays open.
        MainWindow.WaitFor(Function() window.Run(Function() Application.OpenForms.Count) = 1)
        ' With no browser the link's Process.Start fails, which the handler ignores.
        window.Run(Sub() window.Item("toolStrLblWebLink").PerformClick())
    End Sub

End Class

''' <summary>Job 24 closes the window, so it has a window of its own.</summary>
Public Class ExitTests

    <Fact>
    Public Sub Job24_ExitAsksForConfirmationFromTheMenuAndOnWindowClose()
        ' A window of its own, not the shared fixture, disposed at the end of the Using block.
        Using window As New MainWindow()
            window.StartClick("ExitToolStripMenuItem")
            window.Answer("Exit Confirmation", "No")
            ' Declining the confirmation from the menu keeps the form visible.
            Assert.True(window.Run(Function() window.Form.Visible))
            ' The close button's path under Mono: Form.Close on the window's own thread.
            For Each choice In {"No", "Yes"}
                Dim closed As Boolean = False
                ' Close is posted because the confirmation box blocks it; closed becomes true only
                ' when Close returns after the answer.
                window.Form.BeginInvoke(Sub()
                                            window.Form.Close()
                                            closed = True
                                        End Sub)
                window.Answer("Exit Confirmation", choice)
                MainWindow.WaitFor(Function() closed)
                ' Only Yes disposes the form; after No, the same form is reused for the Yes pass.
                Assert.Equal(choice = "Yes", window.Form.IsDisposed)
            Next
        End Using
    End Sub

End Class
