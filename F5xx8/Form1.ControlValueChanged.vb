' Handles a value change on any bound GUI control by mirroring it onto linked controls and writing
' it, through reflection, into every dut property mapped to the control's Name. Trackbar-style
' sliders are deferred while SEND_SLIDER_DATA is False: the sender and arguments are stored and
' tmrSliderDelaySend is restarted, and a pending move from another slider is flushed first through
' tmrSliderDelaySend_Tick. Each branch follows one order: update duplicate and sync controls, call
' OpenBoard, stop tmrAutoClose, log and set each mapped property, then restart tmrAutoClose.
' Shared state is the dictionaries keyed by control Name, the flags GUI_STARTING_UP,
' SETTING_DEFAULT_VALUES and CONTROL_CHANGED_VALUE, and the timers.
Partial Public Class Form1
    Inherits Form

    'These are all very repetitive event handlers that specify what occurs when the value of a given object is changed
    Public Sub control_ValueChanged(ByVal sender As Object, ByVal e As EventArgs)
        ' Changes raised while the form is starting up or while default values are being loaded
        ' return here before CONTROL_CHANGED_VALUE is touched, so those programmatic value changes
        ' neither write to the device nor update the status strip.
        If GUI_STARTING_UP OrElse SETTING_DEFAULT_VALUES Then
            Exit Sub
        End If
        ' CONTROL_CHANGED_VALUE stays True while this handler works and is cleared at the end. On
        ' the deferred slider paths the Exit Sub leaves before that last line, so the flag is
        ' still True when the handler returns.
        CONTROL_CHANGED_VALUE = True
        ' This Try covers every branch and the status-strip update. The per-field Try blocks
        ' inside catch write errors, so one failing field does not stop the others.
        Try
            ' Branch selection compares exact runtime types with =, so a control whose type
            ' derives from, for example, CheckBox does not match CHECKBOX_TYPE. Such a control
            ' falls past every branch to the status-strip update without writing anything.
            Dim senderType As System.Type = sender.GetType
            ' A different slider's pending move is sent now, before this one takes its place.
            If (senderType = TRACKBAR_TYPE OrElse senderType = ZALNORIA_TRACKBAR_TYPE) AndAlso Not SEND_SLIDER_DATA AndAlso
                tmrSliderDelaySend.Enabled AndAlso SliderDelaySender IsNot sender Then
                ' Example: slider A is waiting in the timer and slider B moves. A's stored event
                ' is pushed now through the tick handler, and then B is stored below. Without
                ' this, B would overwrite SliderDelaySender and A's last position would never be
                ' written.
                tmrSliderDelaySend_Tick(tmrSliderDelaySend, EventArgs.Empty)
                ' The flag is set again after the flush so that it is True for the rest of this
                ' event, whatever state the tick handler left it in.
                CONTROL_CHANGED_VALUE = True
            End If
            If senderType = TRACKBAR_TYPE Then
                ' Slider changes are not written here while SEND_SLIDER_DATA is False. Each event
                ' of the same slider overwrites the stored sender and event arguments, so only
                ' its latest position is kept.
                If Not SEND_SLIDER_DATA Then

                    ' Setting Enabled to False and then True restarts the timer's countdown. A
                    ' burst of moves of one slider therefore keeps pushing the send back until the
                    ' slider rests for a full interval.
                    If tmrSliderDelaySend.Enabled = True Then
                        SliderDelaySender = sender
                        sliderDelayEvent = e
                        tmrSliderDelaySend.Enabled = False
                        tmrSliderDelaySend.Enabled = True
                        Exit Sub
                    Else
                        ' With no send pending the timer is simply started. Either way the handler
                        ' leaves here, skipping the writes and the status-strip update, and
                        ' tmrAutoClose is not re-enabled by the lines after End Try.
                        SliderDelaySender = sender
                        sliderDelayEvent = e
                        tmrSliderDelaySend.Enabled = True
                        Exit Sub
                    End If
                End If
                ' Reached only when SEND_SLIDER_DATA is True, so the slider's current Value is
                ' applied straight away.
                Dim objPointer As gTrackBar = DirectCast(sender, gTrackBar)
                ' A control Name may have entries in both controlDictionaryDuplicates and
                ' controlDictionarySyncControls. Each entry that is present leads to its own
                ' updateDuplicateTrackbars call with the list stored under that Name, duplicates
                ' first.
                If controlDictionaryDuplicates.ContainsKey(objPointer.Name) Then
                    updateDuplicateTrackbars(objPointer, controlDictionaryDuplicates.Item(objPointer.Name), True)
                End If
                If controlDictionarySyncControls.ContainsKey(objPointer.Name) Then
                    updateDuplicateTrackbars(objPointer, controlDictionarySyncControls.Item(objPointer.Name), True)
                End If
                ' OpenBoard runs before any property is set, and tmrAutoClose is disabled so it
                ' does not tick while the writes below are in progress. Both happen even when the
                ' control has no mapped fields; in that case tmrAutoClose is re-enabled only by
                ' the line after End Try.
                OpenBoard()
                tmrAutoClose.Enabled = False
                ' controlDictionaryToField maps a control Name to a list of dut property names.
                ' One control can drive several properties, and each one is logged and set in
                ' turn.
                If controlDictionaryToField.ContainsKey(objPointer.Name) Then
                    For Each field As String In controlDictionaryToField.Item(objPointer.Name)
                        ' GetProperty searches instance members, both public and non-public, by
                        ' exact name. If no property has that name it returns Nothing, and the
                        ' PropertyType access inside the Try below then throws; the inner handler
                        ' reports this for the field and the loop moves on to the next one.
                        Dim propinfo = DUT_TYPE.GetProperty(field, System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.NonPublic)
                        ' The write is logged against the chip address selected in cbChipAddress
                        ' before the property is set, so the entry exists even when the set fails.
                        ' With no address selected, SelectedIndex is -1 and the Items lookup
                        ' throws outside the inner Try, so the outer handler ends the whole loop.
                        logBitFieldObj.AddAddressedLogEntry(logWindow.readWriteEnum.WRITE, Convert.ToInt32(cbChipAddress.Items(cbChipAddress.SelectedIndex)), field, objPointer.Value)
                        Try
                            ' Select Case takes the first Case whose Type equals PropertyType.
                            ' Each branch converts the slider Value to exactly that type, because
                            ' SetValue does not widen or narrow. A property type not listed here
                            ' is left unset without any error, although its write was already
                            ' logged.
                            Select Case propinfo.PropertyType
                                Case BOOLEAN_TYPE
                                    ' Convert.ToBoolean of a numeric Value is False only for 0, so
                                    ' any nonzero slider position sets a Boolean property to True.
                                    propinfo.SetValue(dut, Convert.ToBoolean(objPointer.Value))
                                ' Example: a Value of 300 sent to a Byte property makes
                                ' Convert.ToByte throw OverflowException. The Catch below logs and
                                ' shows it, and then the loop goes on with the next field.
                                Case BYTE_TYPE
                                    propinfo.SetValue(dut, Convert.ToByte(objPointer.Value))
                                Case USHORT_TYPE
                                    propinfo.SetValue(dut, Convert.ToUInt16(objPointer.Value))
                                Case SHORT_TYPE
                                    propinfo.SetValue(dut, Convert.ToInt16(objPointer.Value))
                                Case UINT16_TYPE
                                    propinfo.SetValue(dut, Convert.ToUInt16(objPointer.Value))
                                Case INT16_TYPE
                                    propinfo.SetValue(dut, Convert.ToInt16(objPointer.Value))
                                Case UINT32_TYPE
                                    propinfo.SetValue(dut, Convert.ToUInt32(objPointer.Value))
                                Case INT32_TYPE
                                    propinfo.SetValue(dut, Convert.ToInt32(objPointer.Value))
                                Case UINT64_TYPE
                                    propinfo.SetValue(dut, Convert.ToUInt64(objPointer.Value))
                                Case INT64_TYPE
                                    propinfo.SetValue(dut, Convert.ToInt64(objPointer.Value))
                                Case INTEGER_TYPE
                                    propinfo.SetValue(dut, objPointer.Value)
                                Case DOUBLE_TYPE
                                    propinfo.SetValue(dut, Convert.ToDouble(objPointer.Value))
                                Case SINGLE_TYPE
                                    propinfo.SetValue(dut, Convert.ToSingle(objPointer.Value))
                                Case DECIMAL_TYPE
                                    propinfo.SetValue(dut, Convert.ToDecimal(objPointer.Value))
                            End Select
                        Catch ex As Exception
                            ' SetValue wraps an exception thrown by the property setter in a
                            ' TargetInvocationException, so the setter's own message is taken from
                            ' InnerException when there is one. Conversion errors raised before
                            ' SetValue have no inner exception and use ex.Message.
                            If Not IsNothing(ex.InnerException) Then
                                ' The log entry holds the message with RemoveTextUpToColon
                                ' applied, while the dialog shows the full message text.
                                logBitFieldObj.AddAddressedLogEntry(Convert.ToInt32(cbChipAddress.Items(cbChipAddress.SelectedIndex)), logBitFieldObj.RemoveTextUpToColon(ex.InnerException.Message))
                                Using New CenteredMessageBox(Me)
                                    ' MessageBox.Show is modal, so resetFtdiBoardSyncGui runs only
                                    ' after the user closes the box, while the CenteredMessageBox
                                    ' is still in scope.
                                    MessageBox.Show("Exception in writing hardware" & vbNewLine & ex.InnerException.Message)
                                    resetFtdiBoardSyncGui()
                                End Using
                            Else
                                logBitFieldObj.AddAddressedLogEntry(Convert.ToInt32(cbChipAddress.Items(cbChipAddress.SelectedIndex)), logBitFieldObj.RemoveTextUpToColon(ex.Message))
                                Using New CenteredMessageBox(Me)
                                    MessageBox.Show("Exception in writing hardware" & vbNewLine & ex.Message)
                                    resetFtdiBoardSyncGui()
                                End Using
                            End If

                        End Try
                    Next
                    ' On this mapped path the timer is re-enabled here, after every field of the
                    ' control has been tried.
                    tmrAutoClose.Enabled = True
                End If
            ElseIf senderType = ZALNORIA_TRACKBAR_TYPE Then
                ' calneTia senders get the same deferral as the gTrackBar branch: the latest
                ' sender and event replace any stored ones, and the countdown restarts.
                If Not SEND_SLIDER_DATA Then

                    If tmrSliderDelaySend.Enabled = True Then
                        SliderDelaySender = sender
                        sliderDelayEvent = e
                        tmrSliderDelaySend.Enabled = False
                        tmrSliderDelaySend.Enabled = True
                        Exit Sub
                    Else
                        SliderDelaySender = sender
                        sliderDelayEvent = e
                        tmrSliderDelaySend.Enabled = True
                        Exit Sub
                    End If
                End If
                ' Apart from the cast to calneTia, this branch repeats the gTrackBar branch step
                ' for step, so a change to one usually needs the same change in the other.
                Dim objPointer As calneTia = DirectCast(sender, calneTia)
                If controlDictionaryDuplicates.ContainsKey(objPointer.Name) Then
                    updateDuplicateTrackbars(objPointer, controlDictionaryDuplicates.Item(objPointer.Name), True)
                End If
                If controlDictionarySyncControls.ContainsKey(objPointer.Name) Then
                    updateDuplicateTrackbars(objPointer, controlDictionarySyncControls.Item(objPointer.Name), True)
                End If
                ' OpenBoard and the tmrAutoClose stop happen here even if the Name has no field
                ' mapping. The timer is then re-enabled only after End Try.
                OpenBoard()
                tmrAutoClose.Enabled = False
                If controlDictionaryToField.ContainsKey(objPointer.Name) Then
                    For Each field As String In controlDictionaryToField.Item(objPointer.Name)
                        ' The property lookup is repeated for each field on every change. The name
                        ' must match a dut property exactly, case included, because IgnoreCase is
                        ' not among the binding flags.
                        Dim propinfo = DUT_TYPE.GetProperty(field, System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.NonPublic)
                        ' The calneTia Value is logged unconverted, as in the gTrackBar branch.
                        logBitFieldObj.AddAddressedLogEntry(logWindow.readWriteEnum.WRITE, Convert.ToInt32(cbChipAddress.Items(cbChipAddress.SelectedIndex)), field, objPointer.Value)
                        Try
                            Select Case propinfo.PropertyType
                                Case BOOLEAN_TYPE
                                    propinfo.SetValue(dut, Convert.ToBoolean(objPointer.Value))
                                Case BYTE_TYPE
                                    propinfo.SetValue(dut, Convert.ToByte(objPointer.Value))
                                Case USHORT_TYPE
                                    propinfo.SetValue(dut, Convert.ToUInt16(objPointer.Value))
                                Case SHORT_TYPE
                                    propinfo.SetValue(dut, Convert.ToInt16(objPointer.Value))
                                Case UINT16_TYPE
                                    propinfo.SetValue(dut, Convert.ToUInt16(objPointer.Value))
                                Case INT16_TYPE
                                    propinfo.SetValue(dut, Convert.ToInt16(objPointer.Value))
                                Case UINT32_TYPE
                                    propinfo.SetValue(dut, Convert.ToUInt32(objPointer.Value))
                                Case INT32_TYPE
                                    propinfo.SetValue(dut, Convert.ToInt32(objPointer.Value))
                                Case UINT64_TYPE
                                    propinfo.SetValue(dut, Convert.ToUInt64(objPointer.Value))
                                Case INT64_TYPE
                                    propinfo.SetValue(dut, Convert.ToInt64(objPointer.Value))
                                Case INTEGER_TYPE
                                    propinfo.SetValue(dut, objPointer.Value)
                                Case DOUBLE_TYPE
                                    propinfo.SetValue(dut, Convert.ToDouble(objPointer.Value))
                                Case SINGLE_TYPE
                                    propinfo.SetValue(dut, Convert.ToSingle(objPointer.Value))
                                Case DECIMAL_TYPE
                                    propinfo.SetValue(dut, Convert.ToDecimal(objPointer.Value))
                            End Select
                        Catch ex As Exception
                            ' Failures here are per field. After the message box is closed and
                            ' resetFtdiBoardSyncGui has run, the loop continues with the next
                            ' mapped field of the same slider.
                            If Not IsNothing(ex.InnerException) Then
                                logBitFieldObj.AddAddressedLogEntry(Convert.ToInt32(cbChipAddress.Items(cbChipAddress.SelectedIndex)), logBitFieldObj.RemoveTextUpToColon(ex.InnerException.Message))
                                Using New CenteredMessageBox(Me)
                                    MessageBox.Show("Exception in writing hardware" & vbNewLine & ex.InnerException.Message)
                                    resetFtdiBoardSyncGui()
                                End Using
                            Else
                                logBitFieldObj.AddAddressedLogEntry(Convert.ToInt32(cbChipAddress.Items(cbChipAddress.SelectedIndex)), logBitFieldObj.RemoveTextUpToColon(ex.Message))
                                Using New CenteredMessageBox(Me)
                                    MessageBox.Show("Exception in writing hardware" & vbNewLine & ex.Message)
                                    resetFtdiBoardSyncGui()
                                End Using
                            End If

                        End Try
                    Next
                    ' tmrAutoClose is turned back on once every mapped field of this slider has
                    ' been tried, even when some failed, because the inner handler swallows each
                    ' failure.
                    tmrAutoClose.Enabled = True
                End If

            ElseIf senderType = NUMERIC_UPDOWN_TYPE Then
                ' NumericUpDown changes are never deferred: every step of the up-down writes at
                ' once.
                Dim objPointer As NumericUpDown = DirectCast(sender, NumericUpDown)
                If controlDictionaryDuplicates.ContainsKey(objPointer.Name) Then
                    ' updateDuplicateNumericUpDowns is given the same third argument, True, as the
                    ' slider and checkbox updaters.
                    updateDuplicateNumericUpDowns(objPointer, controlDictionaryDuplicates.Item(objPointer.Name), True)
                End If
                If controlDictionarySyncControls.ContainsKey(objPointer.Name) Then
                    updateDuplicateNumericUpDowns(objPointer, controlDictionarySyncControls.Item(objPointer.Name), True)
                End If
                ' From here on, the NumericUpDown branch follows the same write order as every
                ' other branch after its cast.
                OpenBoard()
                tmrAutoClose.Enabled = False
                If controlDictionaryToField.ContainsKey(objPointer.Name) Then
                    For Each field As String In controlDictionaryToField.Item(objPointer.Name)
                        Dim propinfo = DUT_TYPE.GetProperty(field, System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.NonPublic)
                        ' The logged value is Value converted with CUShort, which rounds a Decimal
                        ' to the nearest whole number with halves going to even, so 2.5 logs as 2
                        ' and 3.5 as 4. A negative Value, or one above 65535, makes CUShort throw
                        ' here, outside the inner Try. The outer handler then reports it, the
                        ' remaining fields of this control are skipped, and the status strip is
                        ' not updated.
                        logBitFieldObj.AddAddressedLogEntry(logWindow.readWriteEnum.WRITE, Convert.ToInt32(cbChipAddress.Items(cbChipAddress.SelectedIndex)), field, CUShort(objPointer.Value))
                        Try
                            ' NumericUpDown.Value is a Decimal, so the DECIMAL_TYPE case can pass
                            ' it unchanged while every other case converts it. Convert also rounds
                            ' halves to even; for example, 7.5 becomes 8 for an Int32 property.
                            Select Case propinfo.PropertyType
                                Case BOOLEAN_TYPE
                                    ' Convert.ToBoolean gives False only for a Value of exactly 0;
                                    ' 0.5 and -1 both give True.
                                    propinfo.SetValue(dut, Convert.ToBoolean(objPointer.Value))
                                Case BYTE_TYPE
                                    propinfo.SetValue(dut, Convert.ToByte(objPointer.Value))
                                Case USHORT_TYPE
                                    propinfo.SetValue(dut, Convert.ToUInt16(objPointer.Value))
                                Case SHORT_TYPE
                                    propinfo.SetValue(dut, Convert.ToInt16(objPointer.Value))
                                Case UINT16_TYPE
                                    propinfo.SetValue(dut, Convert.ToUInt16(objPointer.Value))
                                Case INT16_TYPE
                                    propinfo.SetValue(dut, Convert.ToInt16(objPointer.Value))
                                Case UINT32_TYPE
                                    propinfo.SetValue(dut, Convert.ToUInt32(objPointer.Value))
                                Case INT32_TYPE
                                    propinfo.SetValue(dut, Convert.ToInt32(objPointer.Value))
                                Case UINT64_TYPE
                                    propinfo.SetValue(dut, Convert.ToUInt64(objPointer.Value))
                                Case INT64_TYPE
                                    propinfo.SetValue(dut, Convert.ToInt64(objPointer.Value))
                                Case INTEGER_TYPE
                                    ' An INTEGER_TYPE property gets Convert.ToInt32 of the Decimal
                                    ' Value here, while the slider branches pass Value without
                                    ' conversion.
                                    propinfo.SetValue(dut, Convert.ToInt32(objPointer.Value))
                                Case DOUBLE_TYPE
                                    propinfo.SetValue(dut, Convert.ToDouble(objPointer.Value))
                                Case SINGLE_TYPE
                                    propinfo.SetValue(dut, Convert.ToSingle(objPointer.Value))
                                Case DECIMAL_TYPE
                                    propinfo.SetValue(dut, objPointer.Value)
                            End Select
                        Catch ex As Exception
                            If Not IsNothing(ex.InnerException) Then
                                logBitFieldObj.AddAddressedLogEntry(Convert.ToInt32(cbChipAddress.Items(cbChipAddress.SelectedIndex)), logBitFieldObj.RemoveTextUpToColon(ex.InnerException.Message))
                                Using New CenteredMessageBox(Me)
                                    MessageBox.Show("Exception in writing hardware" & vbNewLine & ex.InnerException.Message)
                                    resetFtdiBoardSyncGui()
                                End Using
                            Else
                                logBitFieldObj.AddAddressedLogEntry(Convert.ToInt32(cbChipAddress.Items(cbChipAddress.SelectedIndex)), logBitFieldObj.RemoveTextUpToColon(ex.Message))
                                Using New CenteredMessageBox(Me)
                                    MessageBox.Show("Exception in writing hardware" & vbNewLine & ex.Message)
                                    resetFtdiBoardSyncGui()
                                End Using
                            End If


                        End Try
                    Next
                    tmrAutoClose.Enabled = True
                End If
            ElseIf senderType = CHECKBOX_TYPE Then
                ' Checkbox changes write immediately; there is no deferral as there is for
                ' sliders.
                Dim objPointer As CheckBox = DirectCast(sender, CheckBox)
                ' updateDuplicateCheckboxes receives the CheckBox here. The InvertedCheckbox and
                ' checkBoxWithLabel branches pass their own controls to the same routine.
                If controlDictionaryDuplicates.ContainsKey(objPointer.Name) Then
                    updateDuplicateCheckboxes(objPointer, controlDictionaryDuplicates.Item(objPointer.Name), True)
                End If
                ' A checkbox that is also in the sync dictionary is mirrored again, with that
                ' dictionary's list, after any duplicates have been updated.
                If controlDictionarySyncControls.ContainsKey(objPointer.Name) Then
                    updateDuplicateCheckboxes(objPointer, controlDictionarySyncControls.Item(objPointer.Name), True)
                End If
                OpenBoard()
                tmrAutoClose.Enabled = False
                If controlDictionaryToField.ContainsKey(objPointer.Name) Then
                    For Each field As String In controlDictionaryToField.Item(objPointer.Name)
                        Dim propinfo = DUT_TYPE.GetProperty(field, System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.NonPublic)
                        ' Convert.ToInt32 of a Boolean gives 1 for checked and 0 for unchecked, so
                        ' the log records 0 or 1 for checkboxes.
                        logBitFieldObj.AddAddressedLogEntry(logWindow.readWriteEnum.WRITE, Convert.ToInt32(cbChipAddress.Items(cbChipAddress.SelectedIndex)), field, Convert.ToInt32(objPointer.Checked))
                        Try
                            ' Every case that goes through Convert stores 1 for checked and 0 for
                            ' unchecked in the property's own type, and the Boolean case stores
                            ' Checked as it is.
                            Select Case propinfo.PropertyType
                                Case BOOLEAN_TYPE
                                    propinfo.SetValue(dut, objPointer.Checked)
                                Case BYTE_TYPE
                                    propinfo.SetValue(dut, Convert.ToByte(objPointer.Checked))
                                Case USHORT_TYPE
                                    propinfo.SetValue(dut, Convert.ToUInt16(objPointer.Checked))
                                Case SHORT_TYPE
                                    propinfo.SetValue(dut, Convert.ToInt16(objPointer.Checked))
                                Case UINT16_TYPE
                                    propinfo.SetValue(dut, Convert.ToUInt16(objPointer.Checked))
                                Case INT16_TYPE
                                    propinfo.SetValue(dut, Convert.ToInt16(objPointer.Checked))
                                Case UINT32_TYPE
                                    propinfo.SetValue(dut, Convert.ToUInt32(objPointer.Checked))
                                Case INT32_TYPE
                                    propinfo.SetValue(dut, Convert.ToInt32(objPointer.Checked))
                                Case UINT64_TYPE
                                    propinfo.SetValue(dut, Convert.ToUInt64(objPointer.Checked))
                                Case INT64_TYPE
                                    propinfo.SetValue(dut, Convert.ToInt64(objPointer.Checked))
                                Case INTEGER_TYPE
                                    propinfo.SetValue(dut, CInt(objPointer.Checked))
                                Case DOUBLE_TYPE
                                    propinfo.SetValue(dut, Convert.ToDouble(objPointer.Checked))
                                Case SINGLE_TYPE
                                    propinfo.SetValue(dut, Convert.ToSingle(objPointer.Checked))
                                Case DECIMAL_TYPE
                                    propinfo.SetValue(dut, Convert.ToDecimal(objPointer.Checked))
                            End Select
                        Catch ex As Exception
                            If Not IsNothing(ex.InnerException) Then
                                logBitFieldObj.AddAddressedLogEntry(Convert.ToInt32(cbChipAddress.Items(cbChipAddress.SelectedIndex)), logBitFieldObj.RemoveTextUpToColon(ex.InnerException.Message))
                                Using New CenteredMessageBox(Me)
                                    MessageBox.Show("Exception in writing hardware" & vbNewLine & ex.InnerException.Message)
                                    resetFtdiBoardSyncGui()
                                End Using
                            Else
                                logBitFieldObj.AddAddressedLogEntry(Convert.ToInt32(cbChipAddress.Items(cbChipAddress.SelectedIndex)), logBitFieldObj.RemoveTextUpToColon(ex.Message))
                                Using New CenteredMessageBox(Me)
                                    MessageBox.Show("Exception in writing hardware" & vbNewLine & ex.Message)
                                    resetFtdiBoardSyncGui()
                                End Using
                            End If


                        End Try
                    Next
                    tmrAutoClose.Enabled = True
                End If
            ElseIf senderType = INVERTED_CHECKBOX_TYPE Then
                ' InvertedCheckbox gets its own branch because the type test is exact, yet its
                ' body matches the CheckBox branch and reads the same Checked property.
                Dim objPointer As InvertedCheckbox = DirectCast(sender, InvertedCheckbox)
                If controlDictionaryDuplicates.ContainsKey(objPointer.Name) Then
                    updateDuplicateCheckboxes(objPointer, controlDictionaryDuplicates.Item(objPointer.Name), True)
                End If
                If controlDictionarySyncControls.ContainsKey(objPointer.Name) Then
                    updateDuplicateCheckboxes(objPointer, controlDictionarySyncControls.Item(objPointer.Name), True)
                End If
                OpenBoard()
                tmrAutoClose.Enabled = False
                If controlDictionaryToField.ContainsKey(objPointer.Name) Then
                    For Each field As String In controlDictionaryToField.Item(objPointer.Name)
                        Dim propinfo = DUT_TYPE.GetProperty(field, System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.NonPublic)
                        ' The logged and stored values follow Checked as this control reports it;
                        ' this handler applies no inversion.
                        logBitFieldObj.AddAddressedLogEntry(logWindow.readWriteEnum.WRITE, Convert.ToInt32(cbChipAddress.Items(cbChipAddress.SelectedIndex)), field, Convert.ToInt32(objPointer.Checked))
                        Try
                            Select Case propinfo.PropertyType
                                Case BOOLEAN_TYPE
                                    propinfo.SetValue(dut, objPointer.Checked)
                                Case BYTE_TYPE
                                    propinfo.SetValue(dut, Convert.ToByte(objPointer.Checked))
                                Case USHORT_TYPE
                                    propinfo.SetValue(dut, Convert.ToUInt16(objPointer.Checked))
                                Case SHORT_TYPE
                                    propinfo.SetValue(dut, Convert.ToInt16(objPointer.Checked))
                                Case UINT16_TYPE
                                    propinfo.SetValue(dut, Convert.ToUInt16(objPointer.Checked))
                                Case INT16_TYPE
                                    propinfo.SetValue(dut, Convert.ToInt16(objPointer.Checked))
                                Case UINT32_TYPE
                                    propinfo.SetValue(dut, Convert.ToUInt32(objPointer.Checked))
                                Case INT32_TYPE
                                    propinfo.SetValue(dut, Convert.ToInt32(objPointer.Checked))
                                Case UINT64_TYPE
                                    propinfo.SetValue(dut, Convert.ToUInt64(objPointer.Checked))
                                Case INT64_TYPE
                                    propinfo.SetValue(dut, Convert.ToInt64(objPointer.Checked))
                                Case INTEGER_TYPE
                                    propinfo.SetValue(dut, CInt(objPointer.Checked))
                                Case DOUBLE_TYPE
                                    propinfo.SetValue(dut, Convert.ToDouble(objPointer.Checked))
                                Case SINGLE_TYPE
                                    propinfo.SetValue(dut, Convert.ToSingle(objPointer.Checked))
                                Case DECIMAL_TYPE
                                    propinfo.SetValue(dut, Convert.ToDecimal(objPointer.Checked))
                            End Select
                        Catch ex As Exception
                            If Not IsNothing(ex.InnerException) Then
                                logBitFieldObj.AddAddressedLogEntry(Convert.ToInt32(cbChipAddress.Items(cbChipAddress.SelectedIndex)), logBitFieldObj.RemoveTextUpToColon(ex.InnerException.Message))
                                Using New CenteredMessageBox(Me)
                                    MessageBox.Show("Exception in writing hardware" & vbNewLine & ex.InnerException.Message)
                                    resetFtdiBoardSyncGui()
                                End Using
                            Else
                                logBitFieldObj.AddAddressedLogEntry(Convert.ToInt32(cbChipAddress.Items(cbChipAddress.SelectedIndex)), logBitFieldObj.RemoveTextUpToColon(ex.Message))
                                Using New CenteredMessageBox(Me)
                                    MessageBox.Show("Exception in writing hardware" & vbNewLine & ex.Message)
                                    resetFtdiBoardSyncGui()
                                End Using
                            End If


                        End Try
                    Next
                    tmrAutoClose.Enabled = True
                End If
            ElseIf senderType = CHECKBOX_LABEL_TYPE Then
                ' checkBoxWithLabel is dispatched on its own exact type and handled like a plain
                ' CheckBox, reading Checked for both the log and the write.
                Dim objPointer As checkBoxWithLabel = DirectCast(sender, checkBoxWithLabel)
                If controlDictionaryDuplicates.ContainsKey(objPointer.Name) Then
                    updateDuplicateCheckboxes(objPointer, controlDictionaryDuplicates.Item(objPointer.Name), True)
                End If
                If controlDictionarySyncControls.ContainsKey(objPointer.Name) Then
                    updateDuplicateCheckboxes(objPointer, controlDictionarySyncControls.Item(objPointer.Name), True)
                End If
                OpenBoard()
                tmrAutoClose.Enabled = False
                If controlDictionaryToField.ContainsKey(objPointer.Name) Then
                    For Each field As String In controlDictionaryToField.Item(objPointer.Name)
                        Dim propinfo = DUT_TYPE.GetProperty(field, System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.NonPublic)
                        logBitFieldObj.AddAddressedLogEntry(logWindow.readWriteEnum.WRITE, Convert.ToInt32(cbChipAddress.Items(cbChipAddress.SelectedIndex)), field, Convert.ToInt32(objPointer.Checked))
                        Try
                            Select Case propinfo.PropertyType
                                Case BOOLEAN_TYPE
                                    propinfo.SetValue(dut, objPointer.Checked)
                                Case BYTE_TYPE
                                    propinfo.SetValue(dut, Convert.ToByte(objPointer.Checked))
                                Case USHORT_TYPE
                                    propinfo.SetValue(dut, Convert.ToUInt16(objPointer.Checked))
                                Case SHORT_TYPE
                                    propinfo.SetValue(dut, Convert.ToInt16(objPointer.Checked))
                                Case UINT16_TYPE
                                    propinfo.SetValue(dut, Convert.ToUInt16(objPointer.Checked))
                                Case INT16_TYPE
                                    propinfo.SetValue(dut, Convert.ToInt16(objPointer.Checked))
                                Case UINT32_TYPE
                                    propinfo.SetValue(dut, Convert.ToUInt32(objPointer.Checked))
                                Case INT32_TYPE
                                    propinfo.SetValue(dut, Convert.ToInt32(objPointer.Checked))
                                Case UINT64_TYPE
                                    propinfo.SetValue(dut, Convert.ToUInt64(objPointer.Checked))
                                Case INT64_TYPE
                                    propinfo.SetValue(dut, Convert.ToInt64(objPointer.Checked))
                                Case INTEGER_TYPE
                                    propinfo.SetValue(dut, CInt(objPointer.Checked))
                                Case DOUBLE_TYPE
                                    propinfo.SetValue(dut, Convert.ToDouble(objPointer.Checked))
                                Case SINGLE_TYPE
                                    propinfo.SetValue(dut, Convert.ToSingle(objPointer.Checked))
                                Case DECIMAL_TYPE
                                    propinfo.SetValue(dut, Convert.ToDecimal(objPointer.Checked))
                            End Select
                        Catch ex As Exception
                            If Not IsNothing(ex.InnerException) Then
                                logBitFieldObj.AddAddressedLogEntry(Convert.ToInt32(cbChipAddress.Items(cbChipAddress.SelectedIndex)), logBitFieldObj.RemoveTextUpToColon(ex.InnerException.Message))
                                Using New CenteredMessageBox(Me)
                                    MessageBox.Show("Exception in writing hardware" & vbNewLine & ex.InnerException.Message)
                                    resetFtdiBoardSyncGui()
                                End Using
                            Else
                                logBitFieldObj.AddAddressedLogEntry(Convert.ToInt32(cbChipAddress.Items(cbChipAddress.SelectedIndex)), logBitFieldObj.RemoveTextUpToColon(ex.Message))
                                Using New CenteredMessageBox(Me)
                                    MessageBox.Show("Exception in writing hardware" & vbNewLine & ex.Message)
                                    resetFtdiBoardSyncGui()
                                End Using
                            End If


                        End Try
                    Next
                    tmrAutoClose.Enabled = True
                End If
            ElseIf senderType = COMBOBOX_TYPE Then
                ' For a ComboBox the value written is SelectedIndex, not the item text, so the
                ' order of the list sets the number sent; for example, the third entry writes 2.
                Dim objPointer As ComboBox = DirectCast(sender, ComboBox)
                If controlDictionaryDuplicates.ContainsKey(objPointer.Name) Then
                    ' updateDuplicateComboBoxes receives the changed ComboBox and the stored list,
                    ' once for each dictionary that has this Name.
                    updateDuplicateComboBoxes(objPointer, controlDictionaryDuplicates.Item(objPointer.Name), True)
                End If
                If controlDictionarySyncControls.ContainsKey(objPointer.Name) Then
                    updateDuplicateComboBoxes(objPointer, controlDictionarySyncControls.Item(objPointer.Name), True)
                End If
                ' As in the other branches, the timer stop comes before the field loop and the
                ' restart after it, so tmrAutoClose stays off for the full duration of the writes.
                OpenBoard()
                tmrAutoClose.Enabled = False
                If controlDictionaryToField.ContainsKey(objPointer.Name) Then
                    For Each field As String In controlDictionaryToField.Item(objPointer.Name)
                        Dim propinfo = DUT_TYPE.GetProperty(field, System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.NonPublic)
                        ' With no selection, SelectedIndex is -1. It is logged as -1, and an Int32
                        ' or Int64 property receives -1. Unsigned and Byte targets throw
                        ' OverflowException, which the inner Catch reports.
                        logBitFieldObj.AddAddressedLogEntry(logWindow.readWriteEnum.WRITE, Convert.ToInt32(cbChipAddress.Items(cbChipAddress.SelectedIndex)), field, Convert.ToInt32(objPointer.SelectedIndex))
                        Try
                            ' Each case converts SelectedIndex, already an Integer, to the
                            ' property type. A Boolean property gets False only for index 0.
                            Select Case propinfo.PropertyType
                                Case BOOLEAN_TYPE
                                    propinfo.SetValue(dut, Convert.ToBoolean(Convert.ToInt32(objPointer.SelectedIndex)))
                                Case BYTE_TYPE
                                    propinfo.SetValue(dut, Convert.ToByte(Convert.ToInt32(objPointer.SelectedIndex)))
                                Case USHORT_TYPE
                                    propinfo.SetValue(dut, Convert.ToUInt16(Convert.ToInt32(objPointer.SelectedIndex)))
                                Case SHORT_TYPE
                                    propinfo.SetValue(dut, Convert.ToInt16(Convert.ToInt32(objPointer.SelectedIndex)))
                                Case UINT16_TYPE
                                    propinfo.SetValue(dut, Convert.ToUInt16(Convert.ToInt32(objPointer.SelectedIndex)))
                                Case INT16_TYPE
                                    propinfo.SetValue(dut, Convert.ToInt16(Convert.ToInt32(objPointer.SelectedIndex)))
                                Case UINT32_TYPE
                                    propinfo.SetValue(dut, Convert.ToUInt32(Convert.ToInt32(objPointer.SelectedIndex)))
                                Case INT32_TYPE
                                    propinfo.SetValue(dut, Convert.ToInt32(Convert.ToInt32(objPointer.SelectedIndex)))
                                Case UINT64_TYPE
                                    propinfo.SetValue(dut, Convert.ToUInt64(Convert.ToInt32(objPointer.SelectedIndex)))
                                Case INT64_TYPE
                                    propinfo.SetValue(dut, Convert.ToInt64(Convert.ToInt32(objPointer.SelectedIndex)))
                                Case INTEGER_TYPE
                                    ' For an Integer property the index is stored directly; for
                                    ' example, the first entry stores 0.
                                    propinfo.SetValue(dut, Convert.ToInt32(objPointer.SelectedIndex))
                                Case DOUBLE_TYPE
                                    propinfo.SetValue(dut, Convert.ToDouble(Convert.ToInt32(objPointer.SelectedIndex)))
                                Case SINGLE_TYPE
                                    propinfo.SetValue(dut, Convert.ToSingle(Convert.ToInt32(objPointer.SelectedIndex)))
                                Case DECIMAL_TYPE
                                    propinfo.SetValue(dut, Convert.ToDecimal(Convert.ToInt32(objPointer.SelectedIndex)))
                            End Select
                        Catch ex As Exception
                            If Not IsNothing(ex.InnerException) Then
                                logBitFieldObj.AddAddressedLogEntry(Convert.ToInt32(cbChipAddress.Items(cbChipAddress.SelectedIndex)), logBitFieldObj.RemoveTextUpToColon(ex.InnerException.Message))
                                Using New CenteredMessageBox(Me)
                                    MessageBox.Show("Exception in writing hardware" & vbNewLine & ex.InnerException.Message)
                                    resetFtdiBoardSyncGui()
                                End Using
                            Else
                                logBitFieldObj.AddAddressedLogEntry(Convert.ToInt32(cbChipAddress.Items(cbChipAddress.SelectedIndex)), logBitFieldObj.RemoveTextUpToColon(ex.Message))
                                Using New CenteredMessageBox(Me)
                                    MessageBox.Show("Exception in writing hardware" & vbNewLine & ex.Message)
                                    resetFtdiBoardSyncGui()
                                End Using
                            End If


                        End Try
                    Next
                    tmrAutoClose.Enabled = True
                End If
            ElseIf senderType = MENUITEM_TYPE Then
                ' MenuItem senders skip the duplicate and sync updates: only OpenBoard, the timer
                ' stop and the mapped writes apply. The lookup still uses the MenuItem's Name as
                ' the dictionary key, as for the other controls.
                Dim objPointer As MenuItem = DirectCast(sender, MenuItem)
                OpenBoard()
                tmrAutoClose.Enabled = False
                If controlDictionaryToField.ContainsKey(objPointer.Name) Then
                    For Each field As String In controlDictionaryToField.Item(objPointer.Name)
                        Dim propinfo = DUT_TYPE.GetProperty(field, System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.NonPublic)
                        ' Checked becomes 1 or 0 through Convert.ToInt32, both for the log and for
                        ' every case below, so a Boolean property gets True only for a checked
                        ' item.
                        logBitFieldObj.AddAddressedLogEntry(logWindow.readWriteEnum.WRITE, Convert.ToInt32(cbChipAddress.Items(cbChipAddress.SelectedIndex)), field, Convert.ToInt32(objPointer.Checked))
                        Try
                            Select Case propinfo.PropertyType
                                Case BOOLEAN_TYPE
                                    propinfo.SetValue(dut, Convert.ToBoolean(Convert.ToInt32(objPointer.Checked)))
                                Case BYTE_TYPE
                                    propinfo.SetValue(dut, Convert.ToByte(Convert.ToInt32(objPointer.Checked)))
                                Case USHORT_TYPE
                                    propinfo.SetValue(dut, Convert.ToUInt16(Convert.ToInt32(objPointer.Checked)))
                                Case SHORT_TYPE
                                    propinfo.SetValue(dut, Convert.ToInt16(Convert.ToInt32(objPointer.Checked)))
                                Case UINT16_TYPE
                                    propinfo.SetValue(dut, Convert.ToUInt16(Convert.ToInt32(objPointer.Checked)))
                                Case INT16_TYPE
                                    propinfo.SetValue(dut, Convert.ToInt16(Convert.ToInt32(objPointer.Checked)))
                                Case UINT32_TYPE
                                    propinfo.SetValue(dut, Convert.ToUInt32(Convert.ToInt32(objPointer.Checked)))
                                Case INT32_TYPE
                                    propinfo.SetValue(dut, Convert.ToInt32(Convert.ToInt32(objPointer.Checked)))
                                Case UINT64_TYPE
                                    propinfo.SetValue(dut, Convert.ToUInt64(Convert.ToInt32(objPointer.Checked)))
                                Case INT64_TYPE
                                    propinfo.SetValue(dut, Convert.ToInt64(Convert.ToInt32(objPointer.Checked)))
                                Case INTEGER_TYPE
                                    propinfo.SetValue(dut, Convert.ToInt32(objPointer.Checked))
                                Case DOUBLE_TYPE
                                    propinfo.SetValue(dut, Convert.ToDouble(Convert.ToInt32(objPointer.Checked)))
                                Case SINGLE_TYPE
                                    propinfo.SetValue(dut, Convert.ToSingle(Convert.ToInt32(objPointer.Checked)))
                                Case DECIMAL_TYPE
                                    propinfo.SetValue(dut, Convert.ToDecimal(Convert.ToInt32(objPointer.Checked)))
                            End Select
                        Catch ex As Exception
                            If Not IsNothing(ex.InnerException) Then
                                ' Reporting matches the other branches: the setter's wrapped error
                                ' when there is one, otherwise the conversion or lookup error,
                                ' followed by resetFtdiBoardSyncGui.
                                logBitFieldObj.AddAddressedLogEntry(Convert.ToInt32(cbChipAddress.Items(cbChipAddress.SelectedIndex)), logBitFieldObj.RemoveTextUpToColon(ex.InnerException.Message))
                                Using New CenteredMessageBox(Me)
                                    MessageBox.Show("Exception in writing hardware" & vbNewLine & ex.InnerException.Message)
                                    resetFtdiBoardSyncGui()
                                End Using
                            Else
                                logBitFieldObj.AddAddressedLogEntry(Convert.ToInt32(cbChipAddress.Items(cbChipAddress.SelectedIndex)), logBitFieldObj.RemoveTextUpToColon(ex.Message))
                                Using New CenteredMessageBox(Me)
                                    MessageBox.Show("Exception in writing hardware" & vbNewLine & ex.Message)
                                    resetFtdiBoardSyncGui()
                                End Using
                            End If


                        End Try
                    Next
                    tmrAutoClose.Enabled = True
                End If
            End If
            ' Reached after any change that is not deferred, including one whose type matched no
            ' branch and one whose field writes failed, because those failures are caught inside
            ' the loop. The bar is set to 98 out of 100 before updateProgressBar runs.
            ToolStripProgressBar.Maximum = 100
            ToolStripProgressBar.Value = 98
            ' Invoke runs updateProgressBar synchronously on the form's UI thread. It is skipped
            ' while RUNNING_MACRO is True, which leaves the bar at 98.
            If Not RUNNING_MACRO Then Invoke(Sub()
                                                 updateProgressBar()
                                             End Sub)
            ' The status label reports success on this path even when a field write above failed
            ' and was reported, since the inner Catch lets execution continue.
            ToolStripSentLabel.ForeColor = Color.Black
            ToolStripSentLabel.Text = "Device Value Programmed!"
            ' Stopping tmrProgressBarClear and then enabling it restarts its countdown, so its
            ' tick comes a full interval after the latest change rather than after an earlier one.
            If tmrProgressBarClear.Enabled = True Then tmrProgressBarClear.Enabled = False
            tmrProgressBarClear.Enabled = True
        Catch ex As Exception
            ' Errors outside the per-field Try land here: a failed cast, an invalid cbChipAddress
            ' index, a CUShort overflow, or an error from OpenBoard or the updaters. Unlike the
            ' inner handler, this one writes no log entry. It shows the message, preferring the
            ' inner exception's text, and calls resetFtdiBoardSyncGui.
            If Not IsNothing(ex.InnerException) Then
                Using New CenteredMessageBox(Me)
                    MessageBox.Show("Exception in writing hardware" & vbNewLine & ex.InnerException.Message)
                    resetFtdiBoardSyncGui()
                End Using
            Else
                Using New CenteredMessageBox(Me)
                    MessageBox.Show("Exception in writing hardware" & vbNewLine & ex.Message)
                    resetFtdiBoardSyncGui()
                End Using
            End If


        End Try
        ' Runs after both normal completion and the outer Catch, so tmrAutoClose is enabled again
        ' even when the control had no mapped fields or a write failed. Only the deferred slider
        ' exits skip it.
        tmrAutoClose.Enabled = True
        ' Cleared last, after the status-strip work, so CONTROL_CHANGED_VALUE is True throughout
        ' every write and every update of duplicate controls made by this call.
        CONTROL_CHANGED_VALUE = False

    End Sub

End Class
