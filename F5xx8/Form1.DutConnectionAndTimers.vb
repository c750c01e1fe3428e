' Creates the device object for the chosen chip and keeps the USB interface board link and the
' form's controls in step with it. Once the form is shown, a polling timer counts the attached
' boards; when that count changes it closes the link, marks SPI setup as needed and rebuilds the
' serial-number list. OpenBoard opens both channels of the selected board on demand and restarts
' an auto-close timer, whose tick closes the link again. controlDictionaryToField maps control
' names to register field names, and dutClass_ValueChanged walks it in reverse to show values the
' device reports as written. The needsSpiConfiguration flag is shared: it is set when the device
' object is recreated or the board count changes, and it is cleared only by an open that also sets
' the SPI clock rates.
Imports System.ComponentModel
Imports F5xx8_DLL
Imports F5xx8_DLL.MilaTia
Imports System.Globalization


Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    '*************************************************************************************************************************
    '*
    '* dictionary used when Reading/Writing the USB board serial communications port. Each GUI control corresponds to the respective SPI communication 
    '*  reads/writes
    Private Sub defineDutControlToFieldNamesF5xx8()
        'these control names are used for the specific chip.  The X31X(1) vs X31X(2)
        controlDictionaryToField("chkLblRxLna1EnV") = New List(Of String) From {"RXV_LNA1_EN"}
        ' Each key is a control name and each value a one-item list of field names. Assigning
        ' through the indexer replaces any entry with the same key, so the order of this call
        ' against defineDutControlToFieldNamesCommon decides which field a shared control name
        ' ends up with.
        controlDictionaryToField("chkLblRxLna2EnV") = New List(Of String) From {"RXV_LNA2_EN"}
        controlDictionaryToField("chkLblRxPsEnV") = New List(Of String) From {"RXV_PS_EN"}
        controlDictionaryToField("chkLblRxVgaEnV") = New List(Of String) From {"RXV_VGA_EN"}
        controlDictionaryToField("chkRxLna2PtatSelectV") = New List(Of String) From {"RXV_LNA2_PT"}
        controlDictionaryToField("nudRxLna2BiasV") = New List(Of String) From {"RXV_LNA2_BIAS"}
        controlDictionaryToField("chkLblRxLna1PtatSelectV") = New List(Of String) From {"RXV_LNA1_PT"}
        controlDictionaryToField("nudRxLna1BiasV") = New List(Of String) From {"RXV_LNA1_BIAS"}
        controlDictionaryToField("cmbRxLinModeV") = New List(Of String) From {"RXV_LINMODE"}
        controlDictionaryToField("chkLblRxLinModeExtPinEnV") = New List(Of String) From {"RXV_LINMODE_EXTPINEN"}
        controlDictionaryToField("chkLblLnaSwGPIO") = New List(Of String) From {"LNA_SW_GPIO_STATE"}
        controlDictionaryToField("chkLblRxVgaPtatSelectV") = New List(Of String) From {"RXV_VGA_PT"}
        controlDictionaryToField("nudRxVgaBiasV") = New List(Of String) From {"RXV_VGA_BIAS"}
        controlDictionaryToField("chkLblRxPsPtatSelectV") = New List(Of String) From {"RXV_PS_PT"}
        controlDictionaryToField("nudRxPsBiasV") = New List(Of String) From {"RXV_PS_BIAS"}
        controlDictionaryToField("nudRxGainCorrV") = New List(Of String) From {"RXV_GAIN_CORR"}
        controlDictionaryToField("nudRxPhaseSetCorrV") = New List(Of String) From {"RXV_PHASE_CORR"}

        ' The H group mirrors the V group above, but it has no counterpart of chkLblLnaSwGPIO.
        controlDictionaryToField("chkLblRxLna1EnH") = New List(Of String) From {"RXH_LNA1_EN"}
        controlDictionaryToField("chkLblRxLna2EnH") = New List(Of String) From {"RXH_LNA2_EN"}
        controlDictionaryToField("chkLblRxPsEnH") = New List(Of String) From {"RXH_PS_EN"}
        controlDictionaryToField("chkLblRxVgaEnH") = New List(Of String) From {"RXH_VGA_EN"}
        controlDictionaryToField("chkRxLna2PtatSelectH") = New List(Of String) From {"RXH_LNA2_PT"}
        controlDictionaryToField("nudRxLna2BiasH") = New List(Of String) From {"RXH_LNA2_BIAS"}
        controlDictionaryToField("chkLblRxLna1PtatSelectH") = New List(Of String) From {"RXH_LNA1_PT"}
        controlDictionaryToField("nudRxLna1BiasH") = New List(Of String) From {"RXH_LNA1_BIAS"}
        controlDictionaryToField("cmbRxLinModeH") = New List(Of String) From {"RXH_LINMODE"}
        controlDictionaryToField("chkLblRxLinModeExtPinEnH") = New List(Of String) From {"RXH_LINMODE_EXTPINEN"}

        controlDictionaryToField("chkLblRxVgaPtatSelectH") = New List(Of String) From {"RXH_VGA_PT"}
        controlDictionaryToField("nudRxVgaBiasH") = New List(Of String) From {"RXH_VGA_BIAS"}
        controlDictionaryToField("chkLblRxPsPtatSelectH") = New List(Of String) From {"RXH_PS_PT"}
        controlDictionaryToField("nudRxPsBiasH") = New List(Of String) From {"RXH_PS_BIAS"}
        controlDictionaryToField("nudRxGainCorrH") = New List(Of String) From {"RXH_GAIN_CORR"}
        controlDictionaryToField("nudRxPhaseSetCorrH") = New List(Of String) From {"RXH_PHASE_CORR"}
        ' These three entries break the V/H pairing of the groups above, and nudSwBiasH has no V
        ' partner in this map.
        controlDictionaryToField("nudRxVgaPsCorrH") = New List(Of String) From {"RXH_PS_CORR"}
        controlDictionaryToField("nudRxVgaPsCorrV") = New List(Of String) From {"RXV_PS_CORR"}
        controlDictionaryToField("nudSwBiasH") = New List(Of String) From {"SW_BIAS_H"}


        'setting using gain/phase settings switches between LNA -> VGA
        controlDictionaryToField("zalnoriaTrkRxGainSetV1") = New List(Of String) From {"RXV_GAIN_CTRL_1"}
        controlDictionaryToField("zalnoriaTrkRxGainSetV2") = New List(Of String) From {"RXV_GAIN_CTRL_2"}
        controlDictionaryToField("zalnoriaTrkRxGainSetV3") = New List(Of String) From {"RXV_GAIN_CTRL_3"}
        controlDictionaryToField("zalnoriaTrkRxGainSetV4") = New List(Of String) From {"RXV_GAIN_CTRL_4"}

        controlDictionaryToField("zalnoriaTrkRxPhaseSetV1") = New List(Of String) From {"RXV_PHASE_CTRL_1"}
        controlDictionaryToField("zalnoriaTrkRxPhaseSetV2") = New List(Of String) From {"RXV_PHASE_CTRL_2"}
        controlDictionaryToField("zalnoriaTrkRxPhaseSetV3") = New List(Of String) From {"RXV_PHASE_CTRL_3"}
        controlDictionaryToField("zalnoriaTrkRxPhaseSetV4") = New List(Of String) From {"RXV_PHASE_CTRL_4"}

        ' Suffixes 1 to 4 give each channel one gain-mode and one channel-bias field.
        ' dutClass_ValueChanged updates every control whose list holds a changed field name, so a
        ' field name reused under two keys would drive both controls.
        controlDictionaryToField("chkLblRxGainModeV1") = New List(Of String) From {"RXV_GAIN_MODE_1"}
        controlDictionaryToField("nudRxChannelBiasV1") = New List(Of String) From {"RXV_CH_BIAS_1"}
        controlDictionaryToField("chkLblRxGainModeV2") = New List(Of String) From {"RXV_GAIN_MODE_2"}
        controlDictionaryToField("nudRxChannelBiasV2") = New List(Of String) From {"RXV_CH_BIAS_2"}
        controlDictionaryToField("chkLblRxGainModeV3") = New List(Of String) From {"RXV_GAIN_MODE_3"}
        controlDictionaryToField("nudRxChannelBiasV3") = New List(Of String) From {"RXV_CH_BIAS_3"}
        controlDictionaryToField("chkLblRxGainModeV4") = New List(Of String) From {"RXV_GAIN_MODE_4"}
        controlDictionaryToField("nudRxChannelBiasV4") = New List(Of String) From {"RXV_CH_BIAS_4"}
        'set for RF Device
        'setting using gain/phase settings switches between LNA -> VGA

        controlDictionaryToField("zalnoriaTrkRxPhaseSetH1") = New List(Of String) From {"RXH_PHASE_CTRL_1"}
        controlDictionaryToField("zalnoriaTrkRxPhaseSetH2") = New List(Of String) From {"RXH_PHASE_CTRL_2"}
        controlDictionaryToField("zalnoriaTrkRxPhaseSetH3") = New List(Of String) From {"RXH_PHASE_CTRL_3"}
        controlDictionaryToField("zalnoriaTrkRxPhaseSetH4") = New List(Of String) From {"RXH_PHASE_CTRL_4"}

        controlDictionaryToField("zalnoriaTrkRxGainSetH1") = New List(Of String) From {"RXH_GAIN_CTRL_1"}
        controlDictionaryToField("zalnoriaTrkRxGainSetH2") = New List(Of String) From {"RXH_GAIN_CTRL_2"}
        controlDictionaryToField("zalnoriaTrkRxGainSetH3") = New List(Of String) From {"RXH_GAIN_CTRL_3"}
        controlDictionaryToField("zalnoriaTrkRxGainSetH4") = New List(Of String) From {"RXH_GAIN_CTRL_4"}

        controlDictionaryToField("chkLblRxGainModeH1") = New List(Of String) From {"RXH_GAIN_MODE_1"}
        controlDictionaryToField("nudRxChannelBiasH1") = New List(Of String) From {"RXH_CH_BIAS_1"}
        controlDictionaryToField("chkLblRxGainModeH2") = New List(Of String) From {"RXH_GAIN_MODE_2"}
        controlDictionaryToField("nudRxChannelBiasH2") = New List(Of String) From {"RXH_CH_BIAS_2"}
        controlDictionaryToField("chkLblRxGainModeH3") = New List(Of String) From {"RXH_GAIN_MODE_3"}
        controlDictionaryToField("nudRxChannelBiasH3") = New List(Of String) From {"RXH_CH_BIAS_3"}
        controlDictionaryToField("chkLblRxGainModeH4") = New List(Of String) From {"RXH_GAIN_MODE_4"}
        controlDictionaryToField("nudRxChannelBiasH4") = New List(Of String) From {"RXH_CH_BIAS_4"}
    End Sub
#Region "Command Tooltips"
#End Region 'TOOL_TIP_STRINGS

#Region "Control Defines"
    'define control for sliders
#End Region



    ''' <summary>
    ''' OpenBoard does nothing until GUI_DISPLAYED is True, and board polling starts only here, so
    ''' no board is opened or polled before the form is visible.
    ''' </summary>
    Private Sub Form1_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        GUI_DISPLAYED = True
        tmrDutConnection.Enabled = True
    End Sub

    ''' <summary>
    ''' Builds a new device object for dutType, rebuilds the control-to-field map for it, then
    ''' rebuilds the sync checkbox controls and attaches events. needsSpiConfiguration is set
    ''' because a new object needs the SPI clock setup on its next open.
    ''' </summary>
    Private Sub CreateDutClass(ByRef dutType As String)
        needsSpiConfiguration = True
        ' Events are detached before the old object is dropped, so it no longer calls into this
        ' form's handlers.
        If (Not IsNothing(dut)) Then
            'try to disconnect currrent events 
            RemoveEventsFromDutClass()
            dut = Nothing
        End If

        ' The two-argument String.Compare is case-sensitive, so only these exact names match. Any
        ' other string leaves dut as Nothing, yet the sync and event-attach steps below still run.
        ' The four F5xx8 variants share one class and add their own map on top of the common one.
        If (String.Compare(dutType, "F6506_2P5") = 0) Then
            dut = New F6506()
            defineDutControlToFieldNamesCommon()
        ElseIf ((String.Compare(dutType, "F5268_2P5") = 0) Or (String.Compare(dutType, "F5268_3P3") = 0) Or (String.Compare(dutType, "F5288_2P5") = 0) Or (String.Compare(dutType, "F5288_3P3") = 0)) Then
            dut = New F5xx8_DLL.F5xx8()
            defineDutControlToFieldNamesCommon()
            defineDutControlToFieldNamesF5xx8()
        End If
        DefineSyncCheckboxControls()
        AttachEventsToDutClass()
    End Sub

   
    ''' <summary>
    ''' Shows an error box, then rebuilds everything from the current device-type selection. It
    ''' closes the link, recreates the device object, turns readback and read-modify-write off,
    ''' selects the device, reopens with SPI setup, pulses reset, and reprograms the defaults.
    ''' </summary>
    Public Sub resetFtdiBoardSyncGui()
        Using MB As New CenteredMessageBox(Me)
            MessageBox.Show("Due to the previous communication error, the USB Interface Board must be reinitialized." + ControlChars.NewLine + "This will force a hardware reset, program default values and resync the GUI to defaults.", "Hardware Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Using
        'resets GUI and hardware USB board
        'close board connection
        Try
            ' Close errors are ignored, so a board that has already gone away does not stop the
            ' reset.
            dut.Close()
        Catch ex As Exception
        End Try

        'recreate FTDI interface board
        Dim newDutType As String = cbChipDeviceType.Items(cbChipDeviceType.SelectedIndex).ToString()
        ' cbChipDeviceType must have an item selected; the new object is built for that item's
        ' text.
        CreateDutClass(newDutType)
        ' Each menu check and its matching flag on the new object are set together, so the menu
        ' shows the state the object actually uses.
        VerifyEveryWriteToolStripMenuItem.Checked = False
        dut.READBACK_EVERY_WRITE = False
        ReadModifyWriteMenuItem.Checked = False
        dut.READ_MODIFY_WRITE = False
        Try
            'set to its starting device
            dut.SetDevice(newDutType)
        Catch ex As Exception
        End Try
        'program default values
        needsSpiConfiguration = True
        ' With no argument OpenBoard uses dut. Because needsSpiConfiguration was just set, this
        ' open also applies the clock rates.
        OpenBoard()
        If dut.IsOpen Then
            ' Reset is pulsed only on an open link, but programDeviceDefaults runs either way.
            dut.ToggleResetLine()
        End If

        programDeviceDefaults()
    End Sub

    ''' <summary>
    ''' Opens the selected board's two channels unless the link is already open. A Nothing argument
    ''' is replaced with dut, and because the parameter is ByRef, a caller's Nothing variable comes
    ''' back holding dut.
    ''' </summary>
    Public Sub OpenBoard(Optional ByRef dutClass As F5xx8_DLL.F5xx8 = Nothing)
        If IsNothing(dutClass) Then
            dutClass = dut
        End If
        ' Nothing happens before the form is shown or while no adapter is selected.
        If GUI_DISPLAYED AndAlso cbAdapterSerialNumbers.SelectedIndex > -1 Then
            ' The compare ignores case, so the "None" placeholder from
            ' UpdateInterfaceSerialNumberComboBox matches and no open is attempted.
            If (String.Compare(cbAdapterSerialNumbers.Items(cbAdapterSerialNumbers.SelectedIndex).ToString, "NONE", True) <> 0) Then
                ' The auto-close timer is stopped so it cannot close the link while it is being
                ' opened.
                tmrAutoClose.Enabled = False
                If Not dutClass.IsOpen Then
                    ' One configuration is built for each channel of the FT2232H, identified by
                    ' the board serial plus a channel letter. For a selected serial "123", channel
                    ' A asks for "123A" and channel B for "123B".
                    Dim deviceConfigurationChannelA As FTDI_BOARD_CONFIGURATION = New FTDI_BOARD_CONFIGURATION()
                    Dim deviceConfigurationChannelB As FTDI_BOARD_CONFIGURATION = New FTDI_BOARD_CONFIGURATION()
                    Try
                        deviceConfigurationChannelA.FT_SPECIFY_SERIAL_NUMBER = True

                        deviceConfigurationChannelA.FT_DESIRED_SERIAL = cbAdapterSerialNumbers.Items(cbAdapterSerialNumbers.SelectedIndex).ToString + "A"
                        deviceConfigurationChannelA.FT_MODEL = FTD2XX.FTDI.FT_DEVICE.FT_DEVICE_2232H

                        deviceConfigurationChannelA.FT_DESCRIPTION = CALTERO.FT_ZALNORIA_4_CHIP_UWB_BOARD

                        deviceConfigurationChannelB.FT_SPECIFY_SERIAL_NUMBER = True
                        deviceConfigurationChannelB.FT_DESIRED_SERIAL = cbAdapterSerialNumbers.Items(cbAdapterSerialNumbers.SelectedIndex).ToString + "B"
                        deviceConfigurationChannelB.FT_MODEL = FTD2XX.FTDI.FT_DEVICE.FT_DEVICE_2232H
                        deviceConfigurationChannelB.FT_DESCRIPTION = CALTERO.FT_ZALNORIA_4_CHIP_UWB_BOARD

                        ' The third Open argument is True only when SPI setup is pending. The flag
                        ' is cleared whenever Open returns without throwing; if Open throws, the
                        ' flag stays set and the next call repeats the configuring open.
                        If (needsSpiConfiguration) Then
                            dutClass.Open(deviceConfigurationChannelA, deviceConfigurationChannelB, True)
                            If dutClass.IsOpen AndAlso cbChipWriteMHz.SelectedIndex > -1 Then
                                ' Items are converted with the invariant culture, so an item
                                ' "12.5" gives 12.5 under any regional settings. The write rate
                                ' and the clock rate both take the write-speed selection.
                                dutClass.WriteFrequencyMHz = Convert.ToDouble(cbChipWriteMHz.Items(cbChipWriteMHz.SelectedIndex), CultureInfo.InvariantCulture)
                                dutClass.ReadFrequencyMHz = Convert.ToDouble(cbChipWriteMHz.Items(cbChipReadMHz.SelectedIndex), CultureInfo.InvariantCulture)
                                dutClass.ClockFrequencyMHz = Convert.ToDouble(cbChipWriteMHz.Items(cbChipWriteMHz.SelectedIndex), CultureInfo.InvariantCulture)
                            End If
                            needsSpiConfiguration = False
                        Else
                            dutClass.Open(deviceConfigurationChannelA, deviceConfigurationChannelB, False)
                        End If
                    Catch ex As Exception
                        ' The inner exception's message is shown when there is one, otherwise the
                        ' exception's own message.
                        Using MB As New CenteredMessageBox(Me)
                            MessageBox.Show("Exception in writing hardware." + ControlChars.NewLine + If(ex.InnerException IsNot Nothing, ex.InnerException.Message, ex.Message))
                        End Using
                    End Try
                End If
                ' Re-enabling restarts the countdown, whether the board was already open, just
                ' opened, or failed to open. Each call therefore postpones the auto-close.
                tmrAutoClose.Enabled = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' Replays one pending slider change through control_ValueChanged with SEND_SLIDER_DATA held
    ''' True, then clears the stored sender and event. The timer is disabled first, so it does not
    ''' fire again for the same change.
    ''' </summary>
    Private Sub tmrSliderDelaySend_Tick(sender As Object, e As EventArgs)
        If (Not IsNothing(SliderDelaySender)) AndAlso (Not IsNothing(sliderDelayEvent)) Then
            SEND_SLIDER_DATA = True
            tmrSliderDelaySend.Enabled = False
            control_ValueChanged(SliderDelaySender, sliderDelayEvent)
            SEND_SLIDER_DATA = False
            SliderDelaySender = Nothing
            sliderDelayEvent = Nothing
        End If
    End Sub

    ''' <summary>
    ''' One-shot: hides the sent label by matching its text colour to the status label's background
    ''' and empties the progress bar. Application.DoEvents lets both repaint straight away.
    ''' </summary>
    Private Sub tmrProgressBarClear_Tick(sender As Object, e As EventArgs)
        ToolStripSentLabel.ForeColor = toolStrLblConnectionStatus.BackColor
        ToolStripSentLabel.Invalidate()
        tmrProgressBarClear.Enabled = False
        ToolStripProgressBar.Value = 0
        ToolStripProgressBar.Invalidate()
        Application.DoEvents()
    End Sub
    ''' <summary>
    ''' One-shot: closes the link once the interval passes without another OpenBoard call. Later I/O
    ''' must call OpenBoard again, which reopens without SPI setup unless needsSpiConfiguration has
    ''' been set since.
    ''' </summary>
    Private Sub tmrAutoClose_Tick(sender As Object, e As EventArgs)
        tmrAutoClose.Enabled = False
        If (dut.IsOpen = True) Then
            dut.Close()
        End If
    End Sub
    ''' <summary>
    ''' Polls the number of attached boards and acts only when it differs from
    ''' _connectedInterfaceCount. For example, going from 1 to 0 closes the link, flags SPI setup,
    ''' rebuilds the list (which then shows "None"), stores 0 and logs the new count.
    ''' </summary>
    Private Sub tmrDutConnection_Tick(sender As Object, e As EventArgs)
        If Not IsNothing(dut) Then
            Try
                If dut.HasValidDriverHandle Then

                    Dim numDevices As UInteger = 0
                    dut.GetNumberOfConnectedDevices(numDevices)
                    If (_connectedInterfaceCount <> numDevices) Then
                        If (dut.IsOpen) Then
                            dut.Close()
                        End If
                        needsSpiConfiguration = True
                        UpdateInterfaceSerialNumberComboBox()
                        _connectedInterfaceCount = numDevices
                        logBitFieldObj.AddLogEntry(String.Format("{0} USB Interface boards were detected.", numDevices))
                    End If
                Else
                    ' Without a valid driver handle, the list is replaced on every tick by a
                    ' single message item, and auto-detect is disabled.
                    VALID_ADAPTER_CONNECTED = False
                    cbAdapterSerialNumbers.Items.Clear()
                    cbAdapterSerialNumbers.Items.Add("USB Interface Drivers Not Found")
                    cbAdapterSerialNumbers.SelectedIndex = 0
                    btnAutoDetectDevice.Enabled = False
                    toolStrLblConnectionStatus.Text = MESSAGE_NO_USB_DRIVER_DETECTED
                End If
            Catch ex As Exception
                'if exception then ftdi is not installed or an ftdi device is uninstalled
                toolStrLblConnectionStatus.Text = "Unable to poll the FTDI USB Device for number of connected devices."
            End Try
        End If
    End Sub
    ''' <summary>
    ''' Refills the adapter list from the serial numbers reported for the configured board type and
    ''' selects the first one. An exception from the query is treated the same as an empty result.
    ''' </summary>
    Private Sub UpdateInterfaceSerialNumberComboBox()
        toolStrLblConnectionStatus.Text = MESSAGE_SEARCHING_USB_BOARDS
        ' Refresh repaints the status strip, so the searching message shows while the query runs.
        mainStatusStrip.Refresh()
        Dim serialNumberArray() As String
        Try
            serialNumberArray = dut.GetSerialNumberArrayConfiguredDeviceType()
        Catch ex As Exception
            serialNumberArray = {}
        End Try
        If serialNumberArray.Length > 0 Then
            cbAdapterSerialNumbers.Items.Clear()
            For Each serial_number As String In serialNumberArray
                cbAdapterSerialNumbers.Items.Add(serial_number)
            Next
            cbAdapterSerialNumbers.SelectedIndex = 0
            VALID_ADAPTER_CONNECTED = True

            toolStrLblConnectionStatus.Text = MESSAGE_CONNECTED_USB_BOARDS
            btnAutoDetectDevice.Enabled = True
        Else
            VALID_ADAPTER_CONNECTED = False
            cbAdapterSerialNumbers.Items.Clear()
            cbAdapterSerialNumbers.Items.Add("None")
            cbAdapterSerialNumbers.SelectedIndex = 0
            btnAutoDetectDevice.Enabled = False
            toolStrLblConnectionStatus.Text = MESSAGE_NO_USB_BOARDS_DETECTED
        End If
    End Sub

    ''' <summary>
    ''' Reflects a field the device object reports as written into every control mapped to that
    ''' field, then logs it as a write. Nothing happens during startup or while
    ''' CONTROL_CHANGED_VALUE is True.
    ''' </summary>
    Public Sub dutClass_ValueChanged(sender As Object, e As EventArgs)
        If (Not GUI_STARTING_UP) Then
            If Not CONTROL_CHANGED_VALUE Then
                ' e must be a PropertyChangedEventArgs and sender an F5xx8, or these casts throw.
                Dim propInfoNameChanged As String = CType(e, System.ComponentModel.PropertyChangedEventArgs).PropertyName
                Dim newValueWrittenBack As UInt16 = CType(sender, F5xx8_DLL.F5xx8).GetClassVariableValue(propInfoNameChanged)
                ' Reverse lookup: every entry of the map is scanned and field names are matched
                ' ignoring case. One change can therefore update, and log, several controls.
                For Each item As KeyValuePair(Of String, List(Of String)) In controlDictionaryToField
                    For Each SPIMap As String In item.Value
                        If String.Equals(SPIMap, propInfoNameChanged, StringComparison.OrdinalIgnoreCase) Then
                            ' SETTING_DEFAULT_VALUES stays True while the control changes, so any
                            ' handler fired by that change sees it set.
                            SETTING_DEFAULT_VALUES = True
                            ' Find searches nested containers and takes the first match, so the
                            ' key must be the name of a control on the form.
                            Dim GUI_CONTROL As Control = Me.Controls.Find(item.Key, True)(0)   '(KEY = NAME VALUE FROM DICT)
                            'the key key_name is then used to update the control type.  This reverse lookup finds the value creasted by key to find the GUI OBJECT
                            Dim controlObjectType As Type = GUI_CONTROL.GetType
                            'added annoyance to website where checkbox class and label class are combined on the checkbox - need to update the checkbox here
                            If controlObjectType = TRACKBAR_TYPE Then
                                ' The type checks are exact, so a control whose type derives from
                                ' one of these matches no branch; it keeps its value, but the
                                ' write is still logged. In the checkbox branches any nonzero
                                ' value checks the box: 0 leaves it clear, 1 or 3 checks it.
                                CType(GUI_CONTROL, gTrackBar).Value = newValueWrittenBack
                            ElseIf controlObjectType = ZALNORIA_TRACKBAR_TYPE Then
                                CType(GUI_CONTROL, calneTia).Value = newValueWrittenBack
                            ElseIf controlObjectType = CHECKBOX_TYPE Then
                                'there is a specialized control class for controlling the label and checkbox together.  Since the GUI uses the object name to divine the application
                                ' bit name, this becomes important to get right.  Comment each code, review each control name, the bit that changes, and the bit name/address in the datasheet.
                                CType(GUI_CONTROL, CheckBox).Checked = Convert.ToBoolean(newValueWrittenBack)
                            ElseIf controlObjectType = CHECKBOX_LABEL_TYPE Then
                                'there is a specialized control class for controlling the label and checkbox together.  Since the GUI uses the object name to divine the application
                                ' bit name, this becomes important to get right.  Comment each code, review each control name, the bit that changes, and the bit name/address in the datasheet.
                                CType(GUI_CONTROL, checkBoxWithLabel).Checked = Convert.ToBoolean(newValueWrittenBack)
                            ElseIf controlObjectType = INVERTED_CHECKBOX_TYPE Then
                                'added for relavence switches - should be moved into a base class with the checkbox label variant
                                CType(GUI_CONTROL, InvertedCheckbox).Checked = Convert.ToBoolean(newValueWrittenBack)
                            ElseIf controlObjectType = NUMERIC_UPDOWN_TYPE Then
                                ' The value must lie within the control's Minimum to Maximum
                                ' range, or the assignment throws.
                                CType(GUI_CONTROL, NumericUpDown).Value = Convert.ToDecimal(newValueWrittenBack)
                            ElseIf controlObjectType = COMBOBOX_TYPE Then
                                ' The field value is used directly as the item index, so 2 selects
                                ' the third item; it must be below the item count.
                                CType(GUI_CONTROL, System.Windows.Forms.ComboBox).SelectedIndex = newValueWrittenBack
                            End If
                            ' The log line carries the chip address from cbChipAddress, which must
                            ' have an item selected.
                            logBitFieldObj.AddAddressedLogEntry(logWindow.readWriteEnum.WRITE, Convert.ToInt32(cbChipAddress.Items(cbChipAddress.SelectedIndex)), SPIMap, newValueWrittenBack)
                            SETTING_DEFAULT_VALUES = False  'reset the flag, look up table is based off of control names to refine the exact cariable that we want, but this only handles one variable at a time.
                        End If
                    Next
                Next
            End If
        End If
    End Sub
    ''' <summary>
    ''' Logs a field read from the device together with the selected chip address. Unlike
    ''' dutClass_ValueChanged, it has no startup or CONTROL_CHANGED_VALUE check and updates no
    ''' controls. The same sender and event-argument casts apply.
    ''' </summary>
    Public Sub dutClass_PropertyRead(sender As Object, e As EventArgs)
        Dim propInfoNameChanged As String = CType(e, System.ComponentModel.PropertyChangedEventArgs).PropertyName
        Dim newValueReadBack As UInt16 = CType(sender, F5xx8_DLL.F5xx8).GetClassVariableValue(propInfoNameChanged)
        logBitFieldObj.AddAddressedLogEntry(logWindow.readWriteEnum.READ, Convert.ToInt32(cbChipAddress.Items(cbChipAddress.SelectedIndex)), propInfoNameChanged, newValueReadBack)
    End Sub
End Class
