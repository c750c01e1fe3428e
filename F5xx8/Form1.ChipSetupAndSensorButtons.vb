' Handles the form's chip-setup combo boxes and the sensor measurement buttons. Picking a chip
' address opens the board, points the dut at that address, and can optionally test the link and
' reload the controls from the device. Picking a device type closes the dut and recreates it,
' swaps tabs, labels, menus and the block diagram, then reloads the default fast beam steering
' LUT. Each temperature or power-detector button clears every ADC select checkbox, maps its button
' name to a set of text boxes and an enum selector, and calls MeasureTempAdc or MeasurePdetAdc.
' Group buttons step through channels 1 to 4 by rewriting that name inside the loop.
Imports System.IO
Imports System.ComponentModel
Imports F5xx8_DLL

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Does nothing until a dut object exists and an address is selected. OpenBoard runs before any
    ''' write, and the same byte goes to both the external GPIO address and dut.ChipAddress so the
    ''' two stay in step.
    ''' </summary>
    Private Sub cbChipAddress_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbChipAddress.SelectedIndexChanged
        If Not IsNothing(dut) Then
            If cbChipAddress.SelectedIndex > -1 Then
                Try
                    OpenBoard()
                    ' The item text must parse as a whole number from 0 to 255. Any other text
                    ' throws in Convert.ToByte, and the Catch below logs and reports it.
                    Dim chipAddress As Byte = Convert.ToByte(cbChipAddress.Items(cbChipAddress.SelectedIndex))
                    dut.SetExternalGpioAddress(chipAddress)
                    dut.ChipAddress = chipAddress

                    ' With the sync option on, a write/read test checks that the device answers at
                    ' the new address. On success, setControlsWithDeviceValues reloads the
                    ' controls from the device.
                    If SyncDutOnSpiAddrChangeMenuItem.Checked = True Then
                        If dut.SpiWriteReadTest = False Then
                            Using New CenteredMessageBox(Me)
                                MessageBox.Show(String.Format("Unable to communicate with the device at SPI Address {0}.",
                                                cbChipAddress.Items(cbChipAddress.SelectedIndex)) & vbCrLf &
                                                "Please make sure the USB Interface board and power supplies " &
                                                "are connected and enabled.", "Device Communication Error",
                                                MessageBoxButtons.OK, MessageBoxIcon.Error)
                            End Using
                            ' Turning the option off after a failed test means later address
                            ' changes skip the test and do not show the same error again until the
                            ' user re-enables it.
                            SyncDutOnSpiAddrChangeMenuItem.Checked = False
                        Else
                            setControlsWithDeviceValues()
                        End If
                    End If


                Catch ex As Exception
                    ' When an inner exception exists, its message is logged and shown; otherwise
                    ' the outer message is used. In both branches the logged text first passes
                    ' through RemoveTextUpToColon.
                    If Not IsNothing(ex.InnerException) Then
                        ' The log entry is keyed by the selected address converted to Int32, so it
                        ' is filed under the numeric chip address.
                        logBitFieldObj.AddAddressedLogEntry(Convert.ToInt32(cbChipAddress.Items(cbChipAddress.SelectedIndex)),
                                                            logBitFieldObj.RemoveTextUpToColon(ex.InnerException.Message))
                        Using New CenteredMessageBox(Me)
                            MessageBox.Show("Exception in writing hardware" & vbCrLf & ex.InnerException.Message)
                            ' MessageBox.Show is modal, so resetFtdiBoardSyncGui runs only after
                            ' the user dismisses the error box.
                            resetFtdiBoardSyncGui()
                        End Using
                    Else
                        logBitFieldObj.AddAddressedLogEntry(Convert.ToInt32(cbChipAddress.Items(cbChipAddress.SelectedIndex)),
                                                            logBitFieldObj.RemoveTextUpToColon(ex.Message))
                        Using New CenteredMessageBox(Me)
                            MessageBox.Show("Exception in writing hardware" & vbCrLf & ex.Message)
                            resetFtdiBoardSyncGui()
                        End Using
                    End If
                End Try
            End If
        End If
    End Sub

    ''' <summary>
    ''' The frequency is parsed with InvariantCulture, so an item such as "12.5" means 12.5 MHz
    ''' whatever the machine's decimal separator is. The read-speed combo is then moved to the same
    ''' index.
    ''' </summary>
    Private Sub cbChipWriteMHz_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbChipWriteMHz.SelectedIndexChanged
        If Not IsNothing(dut) Then
            If cbChipWriteMHz.SelectedIndex > -1 Then
                dut.WriteFrequencyMHz = Convert.ToDouble(cbChipWriteMHz.Items(cbChipWriteMHz.SelectedIndex).ToString, System.Globalization.CultureInfo.InvariantCulture)
                If cbChipWriteMHz.SelectedIndex > -1 Then
                    ' The read list may be shorter than the write list, so the index is clamped to
                    ' the last read item. Example: a write index of 5 with 4 read items selects
                    ' read index 3. Setting SelectedIndex raises
                    ' cbChipReadMHz_SelectedIndexChanged, which pushes the read frequency to dut.
                    If cbChipWriteMHz.SelectedIndex > cbChipReadMHz.Items.Count - 1 Then
                        cbChipReadMHz.SelectedIndex = cbChipReadMHz.Items.Count - 1
                    Else
                        cbChipReadMHz.SelectedIndex = cbChipWriteMHz.SelectedIndex
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Sets dut.ReadFrequencyMHz from the chosen item, parsed culture-invariantly like the write
    ''' speed. It also runs when the write-speed handler changes this combo.
    ''' </summary>
    Private Sub cbChipReadMHz_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbChipReadMHz.SelectedIndexChanged
        If Not IsNothing(dut) Then
            If cbChipReadMHz.SelectedIndex > -1 Then
                dut.ReadFrequencyMHz = Convert.ToDouble(cbChipReadMHz.Items(cbChipReadMHz.SelectedIndex).ToString, System.Globalization.CultureInfo.InvariantCulture)
            End If
        End If
    End Sub

    ''' <summary>
    ''' The current dut is closed before CreateDutClass replaces it below. The GUI is reconfigured
    ''' from the exact item text before the new dut is built.
    ''' </summary>
    Private Sub cbChipDeviceType_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbChipDeviceType.SelectedIndexChanged
        If Not IsNothing(dut) Then
            If cbChipDeviceType.SelectedIndex > -1 Then
                If dut.IsOpen Then
                    dut.Close()
                End If
                Dim tmp As String = cbChipDeviceType.Items(cbChipDeviceType.SelectedIndex).ToString()
                ' This is an exact string comparison, while the LUT choice further down uses
                ' Contains. For F6506_2P5 the receive pages, the receive menu items and the Rx
                ' beam-steering option are hidden, and the unchecked labels read as TX disabled.
                If String.Compare(tmp, ("F6506_2P5")) = 0 Then
                    pbBlockDiagram.Image = My.Resources.F6506_Functional_Diagram
                    ' The Contains checks make each move happen only once, so selecting F6506_2P5
                    ' twice does not add the page to hiddenTabControl twice. The pages are parked
                    ' there, not discarded, so the Else branch can restore them.
                    If tabMainForm.TabPages.Contains(tabPageReceive) = True Then
                        tabMainForm.TabPages.Remove(tabPageReceive)
                        hiddenTabControl.TabPages.Add(tabPageReceive)
                    End If
                    If tabCtrlTrxEnable.TabPages.Contains(tabPageTrxReceive) = True Then
                        tabCtrlTrxEnable.TabPages.Remove(tabPageTrxReceive)
                        hiddenTabControl.TabPages.Add(tabPageTrxReceive)
                    End If
                    chkLblTrxH.TextUnchecked = "TX Disabled"
                    chkLblTrxV.TextUnchecked = "TX Disabled"
                    chkLblTrxVlut.TextUnchecked = "TXV Disabled"
                    chkLblTrxHlut.TextUnchecked = "TXH Disabled"
                    ' The Tx option is selected before Rx is disabled, so the disabled Rx radio
                    ' button is never left as the selection.
                    rbFbsSelectTx.Checked = True
                    rbFbsSelectRx.Enabled = False
                    ReceiveStripMenuItem.Visible = False
                    OpenRxGainLutMenuItem.Visible = False
                Else
                    pbBlockDiagram.Image = My.Resources.F5xx8_300_Functional_Diagram
                    If hiddenTabControl.TabPages.Contains(tabPageReceive) = True Then
                        hiddenTabControl.TabPages.Remove(tabPageReceive)
                        ' Insert puts the receive page back at the fourth tab position, which
                        ' needs at least three pages already in tabMainForm.
                        tabMainForm.TabPages.Insert(3, tabPageReceive)
                    End If
                    If hiddenTabControl.TabPages.Contains(tabPageTrxReceive) = True Then
                        hiddenTabControl.TabPages.Remove(tabPageTrxReceive)
                        ' The TRX receive page is appended with Add, so after a restore it sits
                        ' last in tabCtrlTrxEnable.
                        tabCtrlTrxEnable.TabPages.Add(tabPageTrxReceive)
                    End If
                    chkLblTrxH.TextUnchecked = "RX Enabled"
                    chkLblTrxV.TextUnchecked = "RX Enabled"
                    chkLblTrxVlut.TextUnchecked = "RXV Enabled"
                    chkLblTrxHlut.TextUnchecked = "RXH Enabled"
                    rbFbsSelectRx.Enabled = True
                    ReceiveStripMenuItem.Visible = True
                    OpenRxGainLutMenuItem.Visible = True
                End If
                ' The dut is rebuilt for the chosen type. The calls after this point go to the new
                ' object.
                CreateDutClass(tmp)

                ' A failure in GetDeviceInfo is ignored, and rtbDeviceInfo keeps whatever text it
                ' had.
                Try
                    rtbDeviceInfo.Text = dut.GetDeviceInfo(cbChipDeviceType.Items(cbChipDeviceType.SelectedIndex).ToString)
                Catch ex As Exception

                End Try

                ' A SetDevice failure is reported, but the handler still goes on to load the LUT.
                Try
                    dut.SetDevice(cbChipDeviceType.Items(cbChipDeviceType.SelectedIndex).ToString)
                Catch ex As Exception
                    Using New CenteredMessageBox(Me)
                        MessageBox.Show("There was an exception setting the device type in the GUI." & vbCr & ex.Message,
                                        "Error setting the device type USB Interface Board Clock Programming Error",
                                        MessageBoxButtons.OK, MessageBoxIcon.Error)
                    End Using
                End Try
            End If
        End If
        ' This block sits outside the dut and selection checks and is skipped only during
        ' start-up. The LUT file name is chosen by substring match: the F5268 and F5288 2P5/3P3
        ' variants and F6506_2P5 each map to their own default name.
        If Not GUI_STARTING_UP Then
            Dim lutName As String = Nothing
            If cbChipDeviceType.Items(cbChipDeviceType.SelectedIndex).ToString.Contains("F5268_2P5") Or
                cbChipDeviceType.Items(cbChipDeviceType.SelectedIndex).ToString.Contains("F5268_3P3") Then
                lutName = defaultF5268FbsLutName
            ElseIf cbChipDeviceType.Items(cbChipDeviceType.SelectedIndex).ToString.Contains("F5288_2P5") Or
                    cbChipDeviceType.Items(cbChipDeviceType.SelectedIndex).ToString.Contains("F5288_3P3") Then
                lutName = defaultF5288FbsLutName
            ElseIf cbChipDeviceType.Items(cbChipDeviceType.SelectedIndex).ToString.Contains("F6506_2P5") Then
                lutName = defaultF6506FbsLutName
            End If
            ' Both the default LUT file path and the folder used by later LUT open dialogs are
            ' reset to the default LUT folder.
            defaultFbsLutPath = IO.Path.Combine(defaultLutPath, lutName)
            fbsLutOpenPath = defaultLutPath
            Try
                ' The new table is built from the file for this device type and receives the form.
                ' If loading fails, the handler treats it as fatal: it shows a message, calls
                ' Application.Exit, and returns so the reminder below is not shown.
                fbsLut = New f5xx8_FastBeamSteeringLut(defaultFbsLutPath, Me)
            Catch ex As Exception
                Using New CenteredMessageBox(Me)
                    MessageBox.Show("Unable to load the default fast beam steering lookup table file for the device " &
                                    "selected." & vbCrLf & defaultFbsLutPath & "Please make sure the file is " &
                                    "present.  Please restore the file or reinstall the software." & vbCrLf &
                                    "The application will now exit.")
                End Using
                Application.Exit()
                Return
            End Try
            ' This reminder appears after every device-type change made after start-up that loaded
            ' its LUT.
            Using New CenteredMessageBox(Me)
                MessageBox.Show("Please remember to program the recommended values after changing the device type.",
                                "Programming Required", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End Using
        End If
    End Sub

    ''' <summary>
    ''' A master-bias warning lets the user cancel or carry on. The button is then disabled until
    ''' its loop ends, and the group buttons are turned into their first channel, H1 or V1, with
    ''' fContinueGroup set.
    ''' </summary>
    Private Sub MeasureTempSensor_Click(sender As Object, e As EventArgs) Handles _
        btnSensorMeasTempCore.Click,
        btnSensorMeasTempV1.Click, btnSensorMeasTempV2.Click, btnSensorMeasTempV3.Click, btnSensorMeasTempV4.Click,
        btnSensorMeasTempH1.Click, btnSensorMeasTempH2.Click, btnSensorMeasTempH3.Click, btnSensorMeasTempH4.Click,
        btnSensorMeasTempGroupH.Click, btnSensorMeasTempGroupV.Click

        If (chkLblMasterBiasEn.Checked = False) Then
            Using New CenteredMessageBox(Me)
                If (MessageBox.Show("Master Bias is not currently enabled." & vbCrLf &
                                    "Sensor readings will not be valid." & vbCrLf &
                                    "Do you want to contine anyway?",
                                    "Device Powered Down", MessageBoxButtons.YesNo)) = DialogResult.No Then
                    Return
                End If
            End Using
        End If

        ' Every ADC and sensor enable checkbox is unchecked before measuring, so the measurement
        ' starts with none of them selected.
        ClearAdcSelectCheckboxes()

        Dim txtDigVal As TextBox = Nothing
        Dim txtSlope As TextBox = Nothing
        Dim txtOffset As TextBox = Nothing
        Dim txtCalVal As TextBox = Nothing
        Dim fContinueGroup As Boolean = False
        Dim sel As TempSelectEnum = TempSelectEnum.NONE

        Dim runButton As Button = CType(sender, Button)
        runButton.Enabled = False
        Dim buttonName As String = runButton.Name

        ' The third argument True makes the name comparison ignore case.
        If String.Compare(buttonName, "btnSensorMeasTempGroupH", True) = 0 Then
            fContinueGroup = True
            buttonName = "btnSensorMeasTempH1"
        ElseIf String.Compare(buttonName, "btnSensorMeasTempGroupV", True) = 0 Then
            fContinueGroup = True
            buttonName = "btnSensorMeasTempV1"
        End If

        ' Three samples are requested for each channel. inputIdx is the channel's position within
        ' the run, starting at 0.
        Dim sampleCount As Integer = 3
        Dim inputIdx As Integer = 0
        ' Each Case loads the channel's four text boxes and selector, then sets buttonName to the
        ' next channel. H4 and V4 clear fContinueGroup to stop the loop. Example: GroupV runs V1,
        ' V2, V3 and V4 with inputIdx 0 to 3, which is four MeasureTempAdc calls. A single button
        ' leaves fContinueGroup False, so the loop runs once and the advanced name is never used.
        Do
            Select Case buttonName

                Case "btnSensorMeasTempCore"
                    txtDigVal = txtSensorDigValTempCore
                    txtSlope = txtSensorSlopeTempCore
                    txtOffset = txtSensorOffsetTempCore
                    txtCalVal = txtSensorValTempCore
                    sel = TempSelectEnum.CORE
                Case "btnSensorMeasTempH1"
                    txtDigVal = txtSensorDigValTempH1
                    txtSlope = txtSensorSlopeTempH1
                    txtOffset = txtSensorOffsetTempH1
                    txtCalVal = txtSensorValTempH1
                    sel = TempSelectEnum.H1
                    buttonName = "btnSensorMeasTempH2"

                Case "btnSensorMeasTempH2"
                    txtDigVal = txtSensorDigValTempH2
                    txtSlope = txtSensorSlopeTempH2
                    txtOffset = txtSensorOffsetTempH2
                    txtCalVal = txtSensorValTempH2
                    sel = TempSelectEnum.H2
                    buttonName = "btnSensorMeasTempH3"

                Case "btnSensorMeasTempH3"
                    txtDigVal = txtSensorDigValTempH3
                    txtSlope = txtSensorSlopeTempH3
                    txtOffset = txtSensorOffsetTempH3
                    txtCalVal = txtSensorValTempH3
                    sel = TempSelectEnum.H3
                    buttonName = "btnSensorMeasTempH4"

                Case "btnSensorMeasTempH4"
                    txtDigVal = txtSensorDigValTempH4
                    txtSlope = txtSensorSlopeTempH4
                    txtOffset = txtSensorOffsetTempH4
                    txtCalVal = txtSensorValTempH4
                    sel = TempSelectEnum.H4
                    fContinueGroup = False

                Case "btnSensorMeasTempV1"
                    txtDigVal = txtSensorDigValTempV1
                    txtSlope = txtSensorSlopeTempV1
                    txtOffset = txtSensorOffsetTempV1
                    txtCalVal = txtSensorValTempV1
                    sel = TempSelectEnum.V1
                    buttonName = "btnSensorMeasTempV2"

                Case "btnSensorMeasTempV2"
                    txtDigVal = txtSensorDigValTempV2
                    txtSlope = txtSensorSlopeTempV2
                    txtOffset = txtSensorOffsetTempV2
                    txtCalVal = txtSensorValTempV2
                    sel = TempSelectEnum.V2
                    buttonName = "btnSensorMeasTempV3"

                Case "btnSensorMeasTempV3"
                    txtDigVal = txtSensorDigValTempV3
                    txtSlope = txtSensorSlopeTempV3
                    txtOffset = txtSensorOffsetTempV3
                    txtCalVal = txtSensorValTempV3
                    sel = TempSelectEnum.V3
                    buttonName = "btnSensorMeasTempV4"

                Case "btnSensorMeasTempV4"
                    txtDigVal = txtSensorDigValTempV4
                    txtSlope = txtSensorSlopeTempV4
                    txtOffset = txtSensorOffsetTempV4
                    txtCalVal = txtSensorValTempV4
                    sel = TempSelectEnum.V4
                    fContinueGroup = False

            End Select
            ' The previous raw and calibrated readings are blanked, so they are not left on screen
            ' while the new one is taken.
            txtDigVal.Text = ""
            txtCalVal.Text = ""
            ' fContinueGroup is still True for every group channel except H4/V4 and is False for
            ' single buttons. inputIdx tells MeasureTempAdc where this channel falls in the run.
            MeasureTempAdc(sel, txtDigVal, txtSlope, txtOffset, txtCalVal,
                           fContinueGroup, inputIdx, sampleCount)
            inputIdx = inputIdx + 1
        Loop While fContinueGroup
        ' The button is re-enabled and refocused only after the whole loop, so a group run cannot
        ' be restarted midway.
        runButton.Enabled = True
        runButton.Focus()

    End Sub

    ''' <summary>
    ''' The key filter accepts codes 45 and 46 (minus and period), 48 to 57 (digits) and 8
    ''' (backspace). It rejects 47, the slash, that sits between them. And binds tighter than Or, so
    ''' each range test pairs as written.
    ''' </summary>
    Private Sub txtPdet_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles _
        txtSensorSlopePDetH1.KeyPress, txtSensorSlopePDetH2.KeyPress, txtSensorSlopePDetH3.KeyPress,
        txtSensorSlopePDetH4.KeyPress, txtSensorSlopePDetV1.KeyPress, txtSensorSlopePDetV2.KeyPress,
        txtSensorSlopePDetV3.KeyPress, txtSensorSlopePDetV4.KeyPress, txtSensorOffsetPDetH2.KeyPress,
        txtSensorOffsetPDetH1.KeyPress, txtSensorOffsetPDetH3.KeyPress, txtSensorOffsetPDetH4.KeyPress,
        txtSensorOffsetPDetV1.KeyPress, txtSensorOffsetPDetV2.KeyPress, txtSensorOffsetPDetV3.KeyPress,
        txtSensorOffsetPDetV4.KeyPress

        'Validate our string: allow minus sign, period, digits and backspace
        Dim keyAscii As Integer = Asc(e.KeyChar)
        ' Setting e.Handled drops the keystroke. Pasted text and a misplaced minus such as "1-2"
        ' are not caught here; the Validating handler rejects them.
        If Not (keyAscii > 44 And keyAscii < 47 Or keyAscii > 47 And keyAscii < 58 Or keyAscii = 8) Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' The whole text must parse as a Double in the current culture. An empty box fails the parse
    ''' too.
    ''' </summary>
    Private Sub txtPdet_Validating(sender As System.Object, e As System.ComponentModel.CancelEventArgs) Handles _
        txtSensorSlopePDetH1.Validating, txtSensorSlopePDetH2.Validating, txtSensorSlopePDetH3.Validating,
        txtSensorSlopePDetH4.Validating, txtSensorSlopePDetV1.Validating, txtSensorSlopePDetV2.Validating,
        txtSensorSlopePDetV3.Validating, txtSensorSlopePDetV4.Validating, txtSensorOffsetPDetH2.Validating,
        txtSensorOffsetPDetH1.Validating, txtSensorOffsetPDetH3.Validating, txtSensorOffsetPDetH4.Validating,
        txtSensorOffsetPDetV1.Validating, txtSensorOffsetPDetV2.Validating, txtSensorOffsetPDetV3.Validating,
        txtSensorOffsetPDetV4.Validating

        'check results
        Dim temp As TextBox = CType(sender, TextBox)
        Dim x As Double = 0

        If Double.TryParse(temp.Text, x) = False Then
            Using New CenteredMessageBox(Me)
                ' The bad text is focused and selected before the dialog opens, so it is
                ' highlighted for correction once the dialog closes.
                temp.Focus()
                temp.SelectAll()
                MessageBox.Show("Please check the data entered. " &
                                "It is not in the correct format.", "Invalid data",
                                MessageBoxButtons.OK, MessageBoxIcon.Error)

                ' Cancelling the Validating event keeps focus in this box until it holds a valid
                ' number.
                e.Cancel = True
            End Using
        End If
    End Sub

    ''' <summary>
    ''' Uses the same key filter as the power-detector boxes, here for the temperature slope and
    ''' offset boxes, including Core.
    ''' </summary>
    Private Sub txtTemp_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles _
        txtSensorSlopeTempH1.KeyPress, txtSensorSlopeTempH2.KeyPress, txtSensorSlopeTempH3.KeyPress,
        txtSensorSlopeTempH4.KeyPress, txtSensorSlopeTempV1.KeyPress, txtSensorSlopeTempV2.KeyPress,
        txtSensorSlopeTempV3.KeyPress, txtSensorSlopeTempCore.KeyPress, txtSensorOffsetTempH2.KeyPress,
        txtSensorOffsetTempH1.KeyPress, txtSensorOffsetTempH3.KeyPress, txtSensorOffsetTempH4.KeyPress,
        txtSensorOffsetTempV1.KeyPress, txtSensorOffsetTempV2.KeyPress, txtSensorOffsetTempV3.KeyPress,
        txtSensorOffsetTempCore.KeyPress, txtSensorSlopeTempV4.KeyPress, txtSensorOffsetTempV4.KeyPress

        'Validate our string: allow minus sign, period, digits and backspace
        Dim keyAscii As Integer = Asc(e.KeyChar)
        If Not (keyAscii > 44 And keyAscii < 47 Or keyAscii > 47 And keyAscii < 58 Or keyAscii = 8) Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Same validation as the power-detector boxes: text that does not parse as a Double is
    ''' highlighted, reported, and keeps focus.
    ''' </summary>
    Private Sub txtTemp_Validating(sender As System.Object, e As System.ComponentModel.CancelEventArgs) Handles _
        txtSensorSlopeTempH1.Validating, txtSensorSlopeTempH2.Validating, txtSensorSlopeTempH3.Validating,
        txtSensorSlopeTempH4.Validating, txtSensorSlopeTempV1.Validating, txtSensorSlopeTempV2.Validating,
        txtSensorSlopeTempV3.Validating, txtSensorSlopeTempCore.Validating, txtSensorOffsetTempH2.Validating,
        txtSensorOffsetTempH1.Validating, txtSensorOffsetTempH3.Validating, txtSensorOffsetTempH4.Validating,
        txtSensorOffsetTempV1.Validating, txtSensorOffsetTempV2.Validating, txtSensorOffsetTempV3.Validating,
        txtSensorOffsetTempCore.Validating, txtSensorSlopeTempV4.Validating, txtSensorOffsetTempV4.Validating

        'check results
        Dim temp As TextBox = CType(sender, TextBox)
        Dim x As Double = 0

        If Double.TryParse(temp.Text, x) = False Then
            Using New CenteredMessageBox(Me)
                temp.Focus()
                temp.SelectAll()
                MessageBox.Show("Please check the data entered. " &
                                "It is not in the correct format.", "Invalid data",
                                MessageBoxButtons.OK, MessageBoxIcon.Error)
                e.Cancel = True
            End Using
        End If
    End Sub

    ''' <summary>
    ''' Follows the same flow as temperature measurement, with eight channels and no core channel.
    ''' Here the group-name rewrite happens before the checkboxes are cleared, which has no effect
    ''' on the result.
    ''' </summary>
    Private Sub MeasurePowerDetectorSensor_Click(sender As Object, e As EventArgs) Handles _
        btnSensorAdcMeasPdetH1.Click, btnSensorAdcMeasPdetH2.Click, btnSensorAdcMeasPdetH3.Click, btnSensorAdcMeasPdetH4.Click,
        btnSensorAdcMeasPdetV1.Click, btnSensorAdcMeasPdetV2.Click, btnSensorAdcMeasPdetV3.Click, btnSensorAdcMeasPdetV4.Click,
        btnSensorMeasPdetGroupH.Click, btnSensorMeasPdetGroupV.Click

        If (chkLblMasterBiasEn.Checked = False) Then
            Using New CenteredMessageBox(Me)
                If MessageBox.Show("Master Bias is not currently enabled." & vbCrLf &
                                   "Sensor readings will not be valid." & vbCrLf &
                                   "Do you want to contine anyway?", "Device Powered Down",
                                   MessageBoxButtons.YesNo) = DialogResult.No Then
                    Return
                End If
            End Using
        End If

        Dim txtDigVal As TextBox = Nothing
        Dim txtConstant As TextBox = Nothing
        Dim txtCoefficient As TextBox = Nothing
        Dim txtCalVal As TextBox = Nothing
        Dim fContinueGroup As Boolean = False
        Dim Sel As PdetSelectEnum = PdetSelectEnum.NONE

        Dim runButton As Button = CType(sender, Button)
        runButton.Enabled = False
        Dim buttonName As String = runButton.Name
        ' Three samples are requested for each power-detector channel.
        Dim sampleCount As Integer = 3

        If String.Compare(buttonName, "btnSensorMeasPdetGroupH", True) = 0 Then
            fContinueGroup = True
            buttonName = "btnSensorAdcMeasPdetH1"
        ElseIf String.Compare(buttonName, "btnSensorMeasPdetGroupV", True) = 0 Then
            fContinueGroup = True
            buttonName = "btnSensorAdcMeasPdetV1"
        End If

        ClearAdcSelectCheckboxes()

        Dim inputIdx As Integer = 0
        ' Each Case sets the channel's boxes and selector and points buttonName at the next
        ' channel. H4 and V4 clear fContinueGroup to end a group run, so a group button makes four
        ' MeasurePdetAdc calls.
        Do
            Select Case buttonName

                Case "btnSensorAdcMeasPdetH1"
                    txtDigVal = txtSensorDigValPDetH1
                    ' The slope box is passed as txtConstant and the offset box as txtCoefficient.
                    ' MeasurePdetAdc receives them by position in that order.
                    txtConstant = txtSensorSlopePDetH1
                    txtCoefficient = txtSensorOffsetPDetH1
                    txtCalVal = txtSensorCalValPDetH1
                    Sel = PdetSelectEnum.H1
                    buttonName = "btnSensorAdcMeasPdetH2"

                Case "btnSensorAdcMeasPdetH2"
                    txtDigVal = txtSensorDigValPDetH2
                    txtConstant = txtSensorSlopePDetH2
                    txtCoefficient = txtSensorOffsetPDetH2
                    txtCalVal = txtSensorCalValPDetH2
                    Sel = PdetSelectEnum.H2
                    buttonName = "btnSensorAdcMeasPdetH3"

                Case "btnSensorAdcMeasPdetH3"
                    txtDigVal = txtSensorDigValPDetH3
                    txtConstant = txtSensorSlopePDetH3
                    txtCoefficient = txtSensorOffsetPDetH3
                    txtCalVal = txtSensorCalValPDetH3
                    Sel = PdetSelectEnum.H3
                    buttonName = "btnSensorAdcMeasPdetH4"

                Case "btnSensorAdcMeasPdetH4"
                    txtDigVal = txtSensorDigValPDetH4
                    txtConstant = txtSensorSlopePDetH4
                    txtCoefficient = txtSensorOffsetPDetH4
                    txtCalVal = txtSensorCalValPDetH4
                    Sel = PdetSelectEnum.H4
                    fContinueGroup = False

                Case "btnSensorAdcMeasPdetV1"
                    txtDigVal = txtSensorDigValPDetV1
                    txtConstant = txtSensorSlopePDetV1
                    txtCoefficient = txtSensorOffsetPDetV1
                    txtCalVal = txtSensorCalValPDetV1
                    Sel = PdetSelectEnum.V1
                    buttonName = "btnSensorAdcMeasPdetV2"

                Case "btnSensorAdcMeasPdetV2"
                    txtDigVal = txtSensorDigValPDetV2
                    txtConstant = txtSensorSlopePDetV2
                    txtCoefficient = txtSensorOffsetPDetV2
                    txtCalVal = txtSensorCalValPDetV2
                    Sel = PdetSelectEnum.V2
                    buttonName = "btnSensorAdcMeasPdetV3"

                Case "btnSensorAdcMeasPdetV3"
                    txtDigVal = txtSensorDigValPDetV3
                    txtConstant = txtSensorSlopePDetV3
                    txtCoefficient = txtSensorOffsetPDetV3
                    txtCalVal = txtSensorCalValPDetV3
                    Sel = PdetSelectEnum.V3
                    buttonName = "btnSensorAdcMeasPdetV4"

                Case "btnSensorAdcMeasPdetV4"
                    txtDigVal = txtSensorDigValPDetV4
                    txtConstant = txtSensorSlopePDetV4
                    txtCoefficient = txtSensorOffsetPDetV4
                    txtCalVal = txtSensorCalValPDetV4
                    Sel = PdetSelectEnum.V4
                    fContinueGroup = False
            End Select
            txtDigVal.Text = ""
            txtCalVal.Text = ""
            ' The arguments match the temperature call: the selector, the raw, constant,
            ' coefficient and calibrated boxes, whether more channels follow, the position in the
            ' run, and the sample count.
            MeasurePdetAdc(Sel, txtDigVal, txtConstant, txtCoefficient, txtCalVal,
                           fContinueGroup, inputIdx, sampleCount)
            inputIdx = inputIdx + 1
        Loop While fContinueGroup
        runButton.Enabled = True
        runButton.Focus()
    End Sub

    ''' <summary>
    ''' Public, so other code can clear the selections as well. It covers the TX temperature-sensor
    ''' and power-detector-bias enables, the eight TX power-detector enables, and the ADC enables
    ''' for temperature core/V/H, external inputs 1 to 7, power detector and power-detector
    ''' reference. Each box is written only when it is checked, so boxes already clear are left
    ''' untouched.
    ''' </summary>
    Public Sub ClearAdcSelectCheckboxes()
        If chkLblTxTempSensEn.Checked Then chkLblTxTempSensEn.Checked = False
        If chkLblPdetBiasEn.Checked Then chkLblPdetBiasEn.Checked = False
        If chkLblTxPdetEnV1.Checked Then chkLblTxPdetEnV1.Checked = False
        If chkLblTxPdetEnV2.Checked Then chkLblTxPdetEnV2.Checked = False
        If chkLblTxPdetEnV3.Checked Then chkLblTxPdetEnV3.Checked = False
        If chkLblTxPdetEnV4.Checked Then chkLblTxPdetEnV4.Checked = False
        If chkLblTxPdetEnH1.Checked Then chkLblTxPdetEnH1.Checked = False
        If chkLblTxPdetEnH2.Checked Then chkLblTxPdetEnH2.Checked = False
        If chkLblTxPdetEnH3.Checked Then chkLblTxPdetEnH3.Checked = False
        If chkLblTxPdetEnH4.Checked Then chkLblTxPdetEnH4.Checked = False
        If chkAdcEnTsenseCore.Checked Then chkAdcEnTsenseCore.Checked = False
        If chkAdcEnTsenseV1.Checked Then chkAdcEnTsenseV1.Checked = False
        If chkAdcEnTsenseV2.Checked Then chkAdcEnTsenseV2.Checked = False
        If chkAdcEnTsenseV3.Checked Then chkAdcEnTsenseV3.Checked = False
        If chkAdcEnTsenseV4.Checked Then chkAdcEnTsenseV4.Checked = False
        If chkAdcEnTsenseH1.Checked Then chkAdcEnTsenseH1.Checked = False
        If chkAdcEnTsenseH2.Checked Then chkAdcEnTsenseH2.Checked = False
        If chkAdcEnTsenseH3.Checked Then chkAdcEnTsenseH3.Checked = False
        If chkAdcEnTsenseH4.Checked Then chkAdcEnTsenseH4.Checked = False
        If chkAdcEnExt1.Checked Then chkAdcEnExt1.Checked = False
        If chkAdcEnExt2.Checked Then chkAdcEnExt2.Checked = False
        If chkAdcEnExt3.Checked Then chkAdcEnExt3.Checked = False
        If chkAdcEnExt4.Checked Then chkAdcEnExt4.Checked = False
        If chkAdcEnExt5.Checked Then chkAdcEnExt5.Checked = False
        If chkAdcEnExt6.Checked Then chkAdcEnExt6.Checked = False
        If chkAdcEnExt7.Checked Then chkAdcEnExt7.Checked = False
        If chkAdcEnPdetV1.Checked Then chkAdcEnPdetV1.Checked = False
        If chkAdcEnPdetV2.Checked Then chkAdcEnPdetV2.Checked = False
        If chkAdcEnPdetV3.Checked Then chkAdcEnPdetV3.Checked = False
        If chkAdcEnPdetV4.Checked Then chkAdcEnPdetV4.Checked = False
        If chkAdcEnPdetH1.Checked Then chkAdcEnPdetH1.Checked = False
        If chkAdcEnPdetH2.Checked Then chkAdcEnPdetH2.Checked = False
        If chkAdcEnPdetH3.Checked Then chkAdcEnPdetH3.Checked = False
        If chkAdcEnPdetH4.Checked Then chkAdcEnPdetH4.Checked = False
        If chkAdcEnPdetRefV1.Checked Then chkAdcEnPdetRefV1.Checked = False
        If chkAdcEnPdetRefV2.Checked Then chkAdcEnPdetRefV2.Checked = False
        If chkAdcEnPdetRefV3.Checked Then chkAdcEnPdetRefV3.Checked = False
        If chkAdcEnPdetRefV4.Checked Then chkAdcEnPdetRefV4.Checked = False
        If chkAdcEnPdetRefH1.Checked Then chkAdcEnPdetRefH1.Checked = False
        If chkAdcEnPdetRefH2.Checked Then chkAdcEnPdetRefH2.Checked = False
        If chkAdcEnPdetRefH3.Checked Then chkAdcEnPdetRefH3.Checked = False
        If chkAdcEnPdetRefH4.Checked Then chkAdcEnPdetRefH4.Checked = False
    End Sub

End Class
