' Reads on-chip temperature sensors and power detectors through the device's ADC and handles the
' toolbar buttons that program defaults, push or read all values, strobe and reset. Each
' measurement turns a sensor enum into a selector value plus DUT property names, reaches those
' properties by reflection, enables the channel, starts a conversion, reads the result and shuts
' the channel off again. It then converts the raw count with coefficients typed into text boxes.
' For a series of reads, the caller passes a running count so that the shared enables switch on
' only at count 0 and off only at the maximum count. All paths go through the shared dut object,
' OpenBoard, the logging object and the chip-address combo box.
Option Explicit On
Imports System.Reflection
Imports System.Threading
Imports System.Text

Imports F5xx8_DLL.F5xx8_DLL
Imports F5xx8_DLL.Array_Types

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Produces one temperature reading: raw ADC count into adcControl and slope*count+offset into
    ''' valueControl, with slope and offset parsed from the two text boxes. A caller looping over
    ''' several reads passes multiRead=True, a count running from 0, and the final count as
    ''' maxMultiReadCount, so the global enables stay on between reads.
    ''' </summary>
    Private Sub MeasureTempAdc(ByRef enumValue As TempSelectEnum, ByRef adcControl As TextBox, ByRef slopeControl As TextBox, ByRef offsetControl As TextBox, ByRef valueControl As TextBox, Optional ByRef multiRead As Boolean = False, Optional ByRef multiReadCount As Integer = 0, Optional ByRef maxMultiReadCount As Integer = 0)
        ' While this stays False the done-polling loop is skipped, and the ADC value is read
        ' straight after the start bit is written.
        Dim checkDoneStatus As Boolean = False
        Dim ENABLE As UShort = 1
        Dim DISABLE As UShort = 0
        Dim tsense_sel_value As UShort
        Dim tsense_en_property_string As String = ""
        Dim adc_value_property_string As String = ""
        Dim adc_done_property_string As String = ""

        Dim current_adc_clk_avg As UShort = cmbAdcClockAverages.SelectedIndex ' Internal Dut Values
        Dim adc_value As UShort
        Dim slope_value As Double
        Dim offset_value As Double
        Dim temp_value As Double

        ' Each sensor has its own ADC channel: CORE uses 17, V1–V4 use 18–21 and H1–H4 use 22–25.
        ' An unknown enum throws here, before any hardware access and outside the Try below, so
        ' the exception reaches the caller.
        Select Case enumValue
            Case TempSelectEnum.CORE
                tsense_sel_value = Convert.ToUInt16(Array_Types.CORE)
                tsense_en_property_string = "TSENSE_CORE"
                adc_value_property_string = "ADC_VALUE_17"
                adc_done_property_string = "ADC_DONE_17"
            Case TempSelectEnum.H1
                tsense_sel_value = Convert.ToUInt16(Array_Types.H1)
                tsense_en_property_string = "TSENSE_H1"
                adc_value_property_string = "ADC_VALUE_22"
                adc_done_property_string = "ADC_DONE_22"
            Case TempSelectEnum.H2
                tsense_sel_value = Convert.ToUInt16(Array_Types.H2)
                tsense_en_property_string = "TSENSE_H2"
                adc_value_property_string = "ADC_VALUE_23"
                adc_done_property_string = "ADC_DONE_23"
            Case TempSelectEnum.H3
                tsense_sel_value = Convert.ToUInt16(Array_Types.H3)
                tsense_en_property_string = "TSENSE_H3"
                adc_value_property_string = "ADC_VALUE_24"
                adc_done_property_string = "ADC_DONE_24"
            Case TempSelectEnum.H4
                tsense_sel_value = Convert.ToUInt16(Array_Types.H4)
                tsense_en_property_string = "TSENSE_H4"
                adc_value_property_string = "ADC_VALUE_25"
                adc_done_property_string = "ADC_DONE_25"
            Case TempSelectEnum.V1
                tsense_sel_value = Convert.ToUInt16(Array_Types.V1)
                tsense_en_property_string = "TSENSE_V1"
                adc_value_property_string = "ADC_VALUE_18"
                adc_done_property_string = "ADC_DONE_18"
            Case TempSelectEnum.V2
                tsense_sel_value = Convert.ToUInt16(Array_Types.V2)
                tsense_en_property_string = "TSENSE_V2"
                adc_value_property_string = "ADC_VALUE_19"
                adc_done_property_string = "ADC_DONE_19"
            Case TempSelectEnum.V3
                tsense_sel_value = Convert.ToUInt16(Array_Types.V3)
                tsense_en_property_string = "TSENSE_V3"
                adc_value_property_string = "ADC_VALUE_20"
                adc_done_property_string = "ADC_DONE_20"
            Case TempSelectEnum.V4
                tsense_sel_value = Convert.ToUInt16(Array_Types.V4)
                tsense_en_property_string = "TSENSE_V4"
                adc_value_property_string = "ADC_VALUE_21"
                adc_done_property_string = "ADC_DONE_21"
            Case Else
                Throw New Exception("F5xx8.vb: " & " MeasureTempSensor enumValue argument not found.")
        End Select

        ' With no dut object nothing is written and the text boxes keep their old contents.
        If Not IsNothing(dut) Then
            Try
                ' If a property name is not found, GetProperty returns Nothing and the first
                ' SetValue/GetValue on it throws, which lands in the Catch below.
                Dim tsense_en_propInfo As PropertyInfo = DUT_TYPE.GetProperty(tsense_en_property_string, BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
                Dim ADC_VALUE_propInfo As PropertyInfo = DUT_TYPE.GetProperty(adc_value_property_string, BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
                Dim ADC_DONE_propInfo As PropertyInfo = DUT_TYPE.GetProperty(adc_done_property_string, BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)

                Dim dummyIdx As Integer
                OpenBoard()

                ' The selector is written on every call, even in the middle of a series, so each
                ' read is steered to its own sensor.
                dut.TSENS_SEL = tsense_sel_value

                ' The shared TSENS_EN is raised only for a single read or for the first read of a
                ' series (count 0). The per-channel enable on the next line is set on every call.
                If Not multiRead Or (multiRead And multiReadCount = 0) Then
                    dut.TSENS_EN = ENABLE
                End If
                tsense_en_propInfo.SetValue(dut, ENABLE)

                If Not multiRead Or (multiRead And multiReadCount = 0) Then
                    dut.OSC_EN = ENABLE
                End If
                ' Setting ADC_START to 1 starts the conversion; it is cleared again after the
                ' value is read, so each call writes a fresh 0→1 sequence.
                dut.ADC_START = ENABLE

                If checkDoneStatus Then
                    ' Runs 25 passes with a 1 ms sleep each, so it waits roughly 25 ms at most and
                    ' leaves early once the done flag reads true.
                    For dummyIdx = 1 To 1 + 24

                        If System.Convert.ToBoolean(ADC_DONE_propInfo.GetValue(dut)) Then
                            Exit For
                        Else
                            Thread.Sleep(1)
                        End If
                    Next
                End If

                ' GetValue returns Object, and the assignment narrows it to UShort implicitly.
                adc_value = ADC_VALUE_propInfo.GetValue(dut)

                dut.ADC_START = DISABLE

                ' Shutdown mirrors startup. For counts 0,1,2,3 with max 3, OSC_EN and TSENS_EN go
                ' on at 0 and off at 3, and stay on for 1 and 2. If the count never equals the
                ' max, they are left on.
                If Not multiRead Or (multiRead And multiReadCount = maxMultiReadCount) Then
                    dut.OSC_EN = DISABLE
                End If

                ' The per-channel enable is cleared after every read, unlike the shared enables.
                tsense_en_propInfo.SetValue(dut, DISABLE)

                If Not multiRead Or (multiRead And multiReadCount = maxMultiReadCount) Then
                    dut.TSENS_EN = DISABLE
                End If

                ' Compute the temperature from the slope, offset, and adc value.
                slope_value = Double.Parse(slopeControl.Text)
                ' Both values are parsed before adcControl is written. Non-numeric text in either
                ' box throws into the Catch, so neither result box is updated even though the
                ' hardware was read.
                offset_value = Double.Parse(offsetControl.Text)

                adcControl.Text = adc_value.ToString()
                ' Example: count 512, slope 0.25, offset -40 gives 128 - 40 = 88.
                temp_value = Convert.ToDouble(adc_value) * slope_value + offset_value
                ' One decimal place, so 88 shows as "88.0" and 1234.56 as "1234.6".
                valueControl.Text = String.Format("{0:###0.0}", temp_value)
            Catch ex As Exception
                ' Exceptions raised inside a property accessor called through reflection come
                ' wrapped, so the inner message is preferred when present. The text before the
                ' first colon is stripped before it is logged under the selected chip address.
                If Not IsNothing(ex.InnerException) Then

                    logBitFieldObj.AddAddressedLogEntry(Convert.ToInt32(cbChipAddress.Items(cbChipAddress.SelectedIndex)), logBitFieldObj.RemoveTextUpToColon(ex.InnerException.Message))

                    Using New CenteredMessageBox(Me)
                        MessageBox.Show("Exception in writing hardware" & vbCrLf & ex.InnerException.Message)
                        ' The board/GUI sync reset runs after the user dismisses the modal message
                        ' box, while the centering helper is still in scope.
                        resetFtdiBoardSyncGui()
                    End Using
                Else
                    logBitFieldObj.AddAddressedLogEntry(Convert.ToInt32(cbChipAddress.Items(cbChipAddress.SelectedIndex)), logBitFieldObj.RemoveTextUpToColon(ex.Message))

                    Using New CenteredMessageBox(Me)
                        MessageBox.Show("Exception in writing hardware" & vbCrLf & ex.Message)
                        resetFtdiBoardSyncGui()
                    End Using
                End If
            End Try
        End If

    End Sub

    ''' <summary>
    ''' Produces one power-detector reading: raw ADC count into adcControl and constant +
    ''' coefficient*10*log10(count/1023) into valueControl. The multi-read arguments behave as in
    ''' MeasureTempAdc, with PD_BIAS_EN and OSC_EN as the shared enables.
    ''' </summary>
    Private Sub MeasurePdetAdc(ByRef enumValue As PdetSelectEnum, ByRef adcControl As TextBox, ByRef constantControl As TextBox, ByRef coefficientControl As TextBox, ByRef valueControl As TextBox, Optional ByRef multiRead As Boolean = False, Optional ByRef multiReadCount As Integer = 0, Optional ByRef maxMultiReadCount As Integer = 0)
        Dim checkDoneStatus As Boolean = False
        Dim ENABLE As UShort = 1
        Dim DISABLE As UShort = 0
        Dim pdet_sel_value As UShort
        Dim pdet_en_property_string As String = ""
        Dim pdet_bias_en_property_string As String = ""
        Dim pdref_property_string As String = ""
        Dim adc_value_property_string As String = ""
        Dim adc_done_property_string As String = ""

        Dim current_adc_clk_avg As UShort = cmbAdcClockAverages.SelectedIndex ' Internal Dut Values

        Dim adc_value As UShort
        Dim constant_value As Double
        Dim coefficient_value As Double
        Dim pdet_v_out As Double

        ' Detector channels map to ADC channels V1–V4 → 1–4 and H1–H4 → 5–8. Each detector has
        ' three per-channel properties to drive: detector enable, bias enable and reference.
        Select Case enumValue
            Case PdetSelectEnum.H1
                pdet_sel_value = Convert.ToUInt16(Array_Types.H1)
                pdet_en_property_string = "HTX1_PDET_EN"
                pdet_bias_en_property_string = "PD_H1"
                pdref_property_string = "PDREF_H1"
                adc_value_property_string = "ADC_VALUE_5"
                adc_done_property_string = "ADC_DONE_5"
            Case PdetSelectEnum.H2
                pdet_sel_value = Convert.ToUInt16(Array_Types.H2)
                pdet_en_property_string = "HTX2_PDET_EN"
                pdet_bias_en_property_string = "PD_H2"
                pdref_property_string = "PDREF_H2"
                adc_value_property_string = "ADC_VALUE_6"
                adc_done_property_string = "ADC_DONE_6"
            Case PdetSelectEnum.H3
                pdet_sel_value = Convert.ToUInt16(Array_Types.H3)
                pdet_en_property_string = "HTX3_PDET_EN"
                pdet_bias_en_property_string = "PD_H3"
                pdref_property_string = "PDREF_H3"
                adc_value_property_string = "ADC_VALUE_7"
                adc_done_property_string = "ADC_DONE_7"
            Case PdetSelectEnum.H4
                pdet_sel_value = Convert.ToUInt16(Array_Types.H4)
                pdet_en_property_string = "HTX4_PDET_EN"
                pdet_bias_en_property_string = "PD_H4"
                pdref_property_string = "PDREF_H4"
                adc_value_property_string = "ADC_VALUE_8"
                adc_done_property_string = "ADC_DONE_8"
            Case PdetSelectEnum.V1
                pdet_sel_value = Convert.ToUInt16(Array_Types.V1)
                pdet_en_property_string = "VTX1_PDET_EN"
                pdet_bias_en_property_string = "PD_V1"
                pdref_property_string = "PDREF_V1"
                adc_value_property_string = "ADC_VALUE_1"
                adc_done_property_string = "ADC_DONE_1"
            Case PdetSelectEnum.V2
                pdet_sel_value = Convert.ToUInt16(Array_Types.V2)
                pdet_en_property_string = "VTX2_PDET_EN"
                pdet_bias_en_property_string = "PD_V2"
                pdref_property_string = "PDREF_V2"
                adc_value_property_string = "ADC_VALUE_2"
                adc_done_property_string = "ADC_DONE_2"
            Case PdetSelectEnum.V3
                pdet_sel_value = Convert.ToUInt16(Array_Types.V3)
                pdet_en_property_string = "VTX3_PDET_EN"
                pdet_bias_en_property_string = "PD_V3"
                pdref_property_string = "PDREF_V3"
                adc_value_property_string = "ADC_VALUE_3"
                adc_done_property_string = "ADC_DONE_3"
            Case PdetSelectEnum.V4
                pdet_sel_value = Convert.ToUInt16(Array_Types.V4)
                pdet_en_property_string = "VTX4_PDET_EN"
                pdet_bias_en_property_string = "PD_V4"
                pdref_property_string = "PDREF_V4"
                adc_value_property_string = "ADC_VALUE_4"
                adc_done_property_string = "ADC_DONE_4"
            Case Else
                Throw New Exception("F5xx8.vb: " & " MeasurePdetSensor enumValue argument not found.")
        End Select

        If Not IsNothing(dut) Then
            Try
                Dim pdet_en_propInfo As PropertyInfo = DUT_TYPE.GetProperty(pdet_en_property_string, BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
                Dim pdet_bias_en_propInfo As PropertyInfo = DUT_TYPE.GetProperty(pdet_bias_en_property_string, BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
                Dim pdref_propInfo As PropertyInfo = DUT_TYPE.GetProperty(pdref_property_string, BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
                Dim ADC_VALUE_propInfo As PropertyInfo = DUT_TYPE.GetProperty(adc_value_property_string, BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
                Dim ADC_DONE_propInfo As PropertyInfo = DUT_TYPE.GetProperty(adc_done_property_string, BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)

                Dim dummyIdx As Integer
                OpenBoard()

                ' PD_BIAS_EN is the shared bias. It is raised only for a single read or the first
                ' of a series, while the three per-channel properties below are set on every call.
                If Not multiRead Or (multiRead And multiReadCount = 0) Then
                    dut.PD_BIAS_EN = ENABLE
                End If
                pdet_en_propInfo.SetValue(dut, ENABLE)
                pdet_bias_en_propInfo.SetValue(dut, ENABLE)
                pdref_propInfo.SetValue(dut, ENABLE)

                If Not multiRead Or (multiRead And multiReadCount = 0) Then
                    dut.OSC_EN = ENABLE
                End If
                dut.ADC_START = ENABLE

                If checkDoneStatus Then
                    For dummyIdx = 1 To 1 + 24

                        If System.Convert.ToBoolean(ADC_DONE_propInfo.GetValue(dut)) Then
                            Exit For
                        Else
                            Thread.Sleep(1)
                        End If
                    Next
                End If

                adc_value = ADC_VALUE_propInfo.GetValue(dut)

                dut.ADC_START = DISABLE

                If Not multiRead Or (multiRead And multiReadCount = maxMultiReadCount) Then
                    dut.OSC_EN = DISABLE
                End If

                ' The per-channel properties are cleared in the reverse order they were set,
                ' before the shared bias is dropped on the last read.
                pdref_propInfo.SetValue(dut, DISABLE)
                pdet_bias_en_propInfo.SetValue(dut, DISABLE)
                pdet_en_propInfo.SetValue(dut, DISABLE)

                If Not multiRead Or (multiRead And multiReadCount = maxMultiReadCount) Then
                    dut.PD_BIAS_EN = DISABLE
                End If

                constant_value = Double.Parse(constantControl.Text)
                coefficient_value = Double.Parse(coefficientControl.Text)

                adcControl.Text = adc_value.ToString()

                ' adc_value is unsigned, so this test only catches zero. log10(0) would be
                ' negative infinity, so the text "-inf" is shown instead.
                If adc_value <= 0 Then

                    valueControl.Text = "-inf"

                Else

                    ' 1023 is treated as full scale, so a full-scale count gives log10(1)=0 and
                    ' the result equals the constant. Example: count 102 with constant 0 and
                    ' coefficient 1 gives 10*log10(0.0997) ≈ -10.01.
                    pdet_v_out = constant_value + coefficient_value * 10.0 * Math.Log10(System.Convert.ToDouble(adc_value) / 1023.0)
                    valueControl.Text = String.Format("{0:###0.00}", pdet_v_out)

                End If
            Catch ex As Exception
                ' Same reporting path as the temperature measurement, but the inner-exception case
                ' uses a power-detector specific message.
                If Not IsNothing(ex.InnerException) Then

                    logBitFieldObj.AddAddressedLogEntry(Convert.ToInt32(cbChipAddress.Items(cbChipAddress.SelectedIndex)), logBitFieldObj.RemoveTextUpToColon(ex.InnerException.Message))

                    Using New CenteredMessageBox(Me)
                        MessageBox.Show("Exception in making the power detector measurements." & vbCrLf & ex.InnerException.Message)
                        resetFtdiBoardSyncGui()
                    End Using
                Else
                    logBitFieldObj.AddAddressedLogEntry(Convert.ToInt32(cbChipAddress.Items(cbChipAddress.SelectedIndex)), logBitFieldObj.RemoveTextUpToColon(ex.Message))

                    Using New CenteredMessageBox(Me)
                        MessageBox.Show("Exception in writing hardware" & vbCrLf & ex.Message)
                        resetFtdiBoardSyncGui()
                    End Using
                End If
            End Try

        End If

    End Sub

    ''' <summary>
    ''' Walks the control tree depth-first and applies SetDoubleBuffered to every descendant. The
    ''' control passed in is not changed itself, only its children and their children.
    ''' </summary>
    Private Sub DoubleBufferControls(ByVal control As Control)
        ' Enable double buffering so that Winforms doesn't 
        ' clear the Textbox background before painting it.
        For Each cntrl As Control In control.Controls
            SetDoubleBuffered(cntrl)
            If cntrl.Controls.Count > 0 Then DoubleBufferControls(cntrl)
        Next
    End Sub

    Private Sub SetDoubleBuffered(ByVal control As Control)
        ' Enable double buffering so that Winforms doesn't 
        ' clear the Textbox background before painting it.
        Dim dbProp As PropertyInfo
        ' DoubleBuffered is a protected member of Control, so it can only be reached through
        ' reflection with the NonPublic flag.
        dbProp = control.GetType().GetProperty("DoubleBuffered", BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        ' Guards against control types where the lookup returns Nothing.
        If dbProp IsNot Nothing Then
            dbProp.SetValue(control, True)
        End If
    End Sub

    ''' <summary>
    ''' Writes the DUT class defaults to the chip, logs each named field written, reruns the
    ''' gain-table checkbox handlers, refreshes the GUI from the class and optionally writes the
    ''' beam-steering LUT. On any exception in that sequence, it re-enables btnSetDefaults and
    ''' returns early, skipping the LUT write and the completion status.
    ''' </summary>
    Private Sub programDeviceDefaults()
        OpenBoard()

        If Not IsNothing(dut) Then
            ' Clear the controls to the PTF tag's values.
            ClearAllSyncControls()

            ' Call DUT class to program all registers to DUT class defaults.
            logBitFieldObj.AddAddressedLogEntry(Convert.ToInt32(cbChipAddress.Items(cbChipAddress.SelectedIndex)), "Programming device with default values")
            Try
                ToolStripSentLabel.Text = "Programming DUT..."
                ToolStripSentLabel.ForeColor = Color.Black
                ' The status-bar refresh is invoked on the form's thread and waits for it, so each
                ' label change is painted before the next slow step starts.
                Me.Invoke(New ActionHandler(AddressOf updateStatusBar))

                ' Get the list of registers and values that were set in the
                ' call to ProgramDeviceDefaults.  We use this returned list
                ' in creating the log for information's sake only.
                Dim programList As List(Of KeyValuePair(Of String, UInt16))
                programList = dut.ProgramDeviceDefaults()

                ' Only named bit fields are logged: keys beginning with "REGISTER", "pvt_" or
                ' "RSV_" are skipped. The match is case-sensitive.
                For Each pair As KeyValuePair(Of String, UInt16) In programList
                    If (Not pair.Key.StartsWith(("REGISTER"))) AndAlso (Not pair.Key.StartsWith("pvt_")) AndAlso (Not pair.Key.StartsWith("RSV_")) Then
                        logBitFieldObj.AddAddressedLogEntry(logWindow.readWriteEnum.WRITE, Convert.ToInt32(cbChipAddress.Items(cbChipAddress.SelectedIndex)), pair.Key, pair.Value)
                    End If
                Next

                ' The gain table checkbox handlers are run with the current checkbox states after
                ' the defaults are written. The RX one is skipped for the transmit-only F6506.
                chkTxGainTableEnable_CheckedChanged(chkTxGainTableEnable, New EventArgs)
                If Not dut.CurrentDevice = DEVICE.F6506_2P5 Then
                    chkRxGainTableEnable_CheckedChanged(chkRxGainTableEnable, New EventArgs)
                End If

                ToolStripSentLabel.Text = "Syncing GUI with DUT..."
                ToolStripSentLabel.ForeColor = Color.Black
                Me.Invoke(New ActionHandler(AddressOf updateStatusBar))

                ' Set all of the GUI control to the correct values.
                setControlsWithClassValues()

            Catch ex As Exception
                If Not IsNothing(ex.InnerException) Then
                    logBitFieldObj.AddAddressedLogEntry(Convert.ToInt32(cbChipAddress.Items(cbChipAddress.SelectedIndex)), logBitFieldObj.RemoveTextUpToColon(ex.InnerException.Message))
                    Using New CenteredMessageBox(Me)
                        MessageBox.Show("Exception in writing hardware" & vbCrLf & ex.InnerException.Message)
                    End Using
                    btnSetDefaults.Enabled = True
                    Exit Sub
                Else
                    logBitFieldObj.AddAddressedLogEntry(Convert.ToInt32(cbChipAddress.Items(cbChipAddress.SelectedIndex)), logBitFieldObj.RemoveTextUpToColon(ex.Message))
                    Using New CenteredMessageBox(Me)
                        MessageBox.Show("Exception in writing hardware" & vbCrLf & ex.Message)
                    End Using
                    btnSetDefaults.Enabled = True
                    Exit Sub
                End If
            End Try

            ' The LUT write sits outside the Try, so an exception from it is not caught here and
            ' propagates to the caller.
            If chkIncludeGainLUT.Checked Then
                ' Write LUT data to RAM
                ToolStripSentLabel.Text = "Programming FBS Data to SRAM..."
                ToolStripSentLabel.ForeColor = Color.Black
                Me.Invoke(New ActionHandler(AddressOf updateStatusBar))

                writeFastBeamSteeringLut()

            End If

            ' Reached only when the defaults were written without an exception.
            ToolStripSentLabel.Text = "Programming complete!"
            ToolStripSentLabel.ForeColor = Color.Black
            Me.Invoke(New ActionHandler(AddressOf updateStatusBar))

        End If

    End Sub

    ''' <summary>
    ''' The button is disabled for the whole programming run to block repeat clicks.
    ''' setControlsWithClassValues is called again after programDeviceDefaults, so the GUI is
    ''' refreshed from the class even when programming returned early on an error.
    ''' </summary>
    Private Sub btnSetDefaults_Click(sender As Object, e As EventArgs) Handles btnSetDefaults.Click
        btnSetDefaults.Enabled = False
        ClearAllSyncControls()

        programDeviceDefaults()
        setControlsWithClassValues()

        btnSetDefaults.Enabled = True
        btnSetDefaults.Focus()
    End Sub

    ''' <summary>
    ''' Shared by the register and bit-field views. It pushes every control value into the DUT
    ''' class; with no dut, the sync controls are still cleared but nothing is written.
    ''' </summary>
    Private Sub btnUpdateAll_Click(sender As Object, e As EventArgs) Handles btnUpdateAllRegister.Click, btnUpdateAllBitField.Click
        btnUpdateAllRegister.Enabled = False

        ClearAllSyncControls()

        If Not IsNothing(dut) Then
            OpenBoard()
            setClassValuesWithControlValues()
        End If

        btnUpdateAllRegister.Enabled = True
    End Sub

    ''' <summary>
    ''' The Finally re-enables the button whether the read succeeds or throws. A failed read is
    ''' reported only in a message box, not in the log.
    ''' </summary>
    Private Sub btnReadAll_Click(sender As Object, e As EventArgs) Handles btnReadAllRegister.Click, btnReadAllBitField.Click
        Try
            btnReadAllRegister.Enabled = False
            If Not IsNothing(dut) Then
                OpenBoard()
                setControlsWithDeviceValues()
            End If
        Catch ex As Exception
            Using New CenteredMessageBox(Me)
                MessageBox.Show("There was an exception reading current values from the chip." & vbCrLf & ex.Message, "Error reading values from device", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Using
        Finally
            btnReadAllRegister.Enabled = True
        End Try
    End Sub

    ''' <summary>
    ''' OpenBoard runs first, and the strobe is toggled only when the board then reports open.
    ''' </summary>
    Private Sub btnToggleStrobeGPIO_Click(sender As Object, e As EventArgs) Handles btnToggleStrobeGPIO.Click
        If Not IsNothing(dut) Then
            OpenBoard()

            If dut.IsOpen Then
                dut.ToggleStrobeLine()
            End If

        End If

    End Sub

    ''' <summary>
    ''' Asks twice: first whether to pulse the reset line, then whether to write defaults. After the
    ''' reset, No re-reads the device into the GUI and Yes programs defaults and refreshes the GUI
    ''' from the class.
    ''' </summary>
    Private Sub ResetToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ResetToolStripMenuItem.Click, btnToggleResetGPIO.Click
        Dim retVal As DialogResult
        Using New CenteredMessageBox(Me)
            retVal = MessageBox.Show("Do you want to reset all devices with the hardware reset pin?", "Confirm Reset", MessageBoxButtons.YesNo, MessageBoxIcon.Warning)
        End Using
        ' Only an explicit No cancels; any other result goes ahead with the reset.
        If Not retVal = DialogResult.No Then
            If Not IsNothing(dut) Then
                ClearAllSyncControls()
                OpenBoard()

                If dut.IsOpen Then
                    dut.ToggleResetLine()

                    Using New CenteredMessageBox(Me)
                        retVal = MessageBox.Show("Do you want to program all devices with the recommended default values?", "Program default values", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                    End Using
                    If retVal = DialogResult.No Then
                        ' OpenBoard is called again before the read-back, after the user has
                        ' answered the second prompt.
                        OpenBoard()
                        setControlsWithDeviceValues()
                        Using New CenteredMessageBox(Me)
                            MessageBox.Show("Reset complete.", "Done!", MessageBoxButtons.OK, MessageBoxIcon.Information)
                        End Using
                    ElseIf retVal = DialogResult.Yes Then

                        programDeviceDefaults()
                        setControlsWithClassValues()
                        Using New CenteredMessageBox(Me)
                            MessageBox.Show("Programming complete.", "Done!", MessageBoxButtons.OK, MessageBoxIcon.Information)
                        End Using

                    End If
                End If

            End If
        End If

    End Sub

End Class
