' Drives the fast beam steering (FBS) panels, the raw register debug panel, the advanced-user tab
' warnings and the max-gain menu macros of the main form, all through the shared dut object from
' F5xx8_DLL. Each path that reaches hardware calls OpenBoard first, then writes or reads through
' dut, and records the access through logBitFieldObj or logDebugRegisterObj keyed by the chip
' address in cbChipAddress. GUI_STARTING_UP keeps the handlers from acting while the form loads.
' RUNNING_MACRO stops the progress bar refreshes while a menu macro is driving the checkboxes, and
' TOGGLE_MODE_ACTIVE records whether FBS toggle mode was started here.
Imports F5xx8_DLL
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Turns the FBS select panel into one hardware write: radio buttons pick transmit or receive
    ''' and horizontal or vertical, and the immediate checkbox picks immediate or buffered loading.
    ''' Local mode then writes the chosen index and can read the four channel entries back. Global
    ''' mode adds the toggle and subarray options. Called directly and from the mode and toggle
    ''' handlers, so the form state at call time is what gets written.
    ''' </summary>
    Private Sub updateFBSLutSelection()
        ' With no dut nothing is written and the status bar is left alone.
        If (Not IsNothing(dut)) Then
            Dim trx As LUT_TRX_SELECT
            Dim hv As LUT_SELECT
            Dim immediate As RF_LOAD

            OpenBoard()
            If (rbFbsSelectTx.Checked) Then
                trx = LUT_TRX_SELECT.LUT_TRANSMIT
            Else
                trx = LUT_TRX_SELECT.LUT_RECEIVE
            End If
            If (rbFbsSelectHorizontal.Checked) Then
                hv = LUT_SELECT.HORIZONTAL_LUT
            Else
                hv = LUT_SELECT.VERTICAL_LUT
            End If
            If (chkLblFbsImmediateEnable.Checked) Then
                immediate = RF_LOAD.REGISTER_IMMEDIATE
            Else
                immediate = RF_LOAD.REGISTER_BUFFERED
            End If
            If (rbFbsSelectLocal.Checked) Then
                ' In local mode the entry at zalnoriaTrkFbsSelectIndex is selected and logged with
                ' the chip address taken from the selected cbChipAddress item.
                dut.WriteFastBeamSteeringModeLocal(zalnoriaTrkFbsSelectIndex.Value, hv, trx, immediate, 255)
                logBitFieldObj.SetFastBeamLocalLogEntry(logWindow.readWriteEnum.WRITE, Convert.ToInt32(cbChipAddress.Items(cbChipAddress.SelectedIndex)), CUInt(zalnoriaTrkFbsSelectIndex.Value))
                ' The read-back reads channels 0 to 3 of the same index and LUT and shows each
                ' phaseValue and gainValue in the Ch1 to Ch4 boxes. With read-back off the boxes
                ' are blanked so they never show values from an older index.
                If (chkFbsReadSRAM.Checked) Then
                    Dim Ch1 As LutEntry = dut.ReadLocalLut_Struct(zalnoriaTrkFbsSelectIndex.Value, 0, hv, 255)
                    Dim Ch2 As LutEntry = dut.ReadLocalLut_Struct(zalnoriaTrkFbsSelectIndex.Value, 1, hv, 255)
                    Dim Ch3 As LutEntry = dut.ReadLocalLut_Struct(zalnoriaTrkFbsSelectIndex.Value, 2, hv, 255)
                    Dim Ch4 As LutEntry = dut.ReadLocalLut_Struct(zalnoriaTrkFbsSelectIndex.Value, 3, hv, 255)
                    txtFbsSelectPhaseCh1.Text = Ch1.phaseValue.ToString
                    txtFbsSelectPhaseCh2.Text = Ch2.phaseValue.ToString
                    txtFbsSelectPhaseCh3.Text = Ch3.phaseValue.ToString
                    txtFbsSelectPhaseCh4.Text = Ch4.phaseValue.ToString

                    txtFbsSelectGainCh1.Text = Ch1.gainValue.ToString
                    txtFbsSelectGainCh2.Text = Ch2.gainValue.ToString
                    txtFbsSelectGainCh3.Text = Ch3.gainValue.ToString
                    txtFbsSelectGainCh4.Text = Ch4.gainValue.ToString
                Else
                    txtFbsSelectPhaseCh1.Text = ""
                    txtFbsSelectPhaseCh2.Text = ""
                    txtFbsSelectPhaseCh3.Text = ""
                    txtFbsSelectPhaseCh4.Text = ""
                    txtFbsSelectGainCh1.Text = ""
                    txtFbsSelectGainCh2.Text = ""
                    txtFbsSelectGainCh3.Text = ""
                    txtFbsSelectGainCh4.Text = ""
                End If
            Else
                ' Global mode takes toggle and subarray settings from two checkboxes, and its log
                ' entry carries no chip address.
                Dim toggleEn As TOGGLE_MODE
                Dim subArrayEn As SUBARRAY_MODE
                If (chkLblToggleEnable.Checked) Then
                    toggleEn = TOGGLE_MODE.CLK_LUT_INCREMENT
                Else
                    toggleEn = TOGGLE_MODE.NO_LUT_INCREMENT
                End If
                If (chkLblFbsSaEnable.Checked) Then
                    subArrayEn = SUBARRAY_MODE.SUBARRAY
                Else
                    subArrayEn = SUBARRAY_MODE.GLOBAL_MODE
                End If
                ' The NumericUpDown Decimal is converted implicitly to Byte, so its value must lie
                ' in 0 to 255 or the conversion throws.
                Dim numSa As Byte = nudFbsSaIndex.Value
                dut.WriteFastBeamSteeringModeGlobal(zalnoriaTrkFbsSelectIndex.Value, hv, trx, immediate, toggleEn, subArrayEn, numSa)
                logBitFieldObj.SetFastBeamGlobalLogEntry(logWindow.readWriteEnum.WRITE, CUInt(zalnoriaTrkFbsSelectIndex.Value))
            End If
            ' The bar is set to 98 of 100 rather than full, and the clear timer below empties it
            ' later.
            ToolStripProgressBar.Maximum = 100
            ToolStripProgressBar.Value = 98
            If (Not RUNNING_MACRO) Then Invoke(Sub() updateProgressBar())
            ToolStripSentLabel.ForeColor = Color.Black
            ToolStripSentLabel.Text = "FBS Index Programmed!"
            ' Disabling and then re-enabling the timer restarts its interval, so the status
            ' message stays up for the full delay after this write.
            If (tmrProgressBarClear.Enabled) Then
                tmrProgressBarClear.Enabled = False
            End If
            tmrProgressBarClear.Enabled = True
            If (Not FBS_COMMAND_EXECUTED) Then
                FBS_COMMAND_EXECUTED = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Handles both the global and local radio buttons. Switching between them raises
    ''' CheckedChanged on both, so with auto update on the selection can be written twice, once per
    ''' event.
    ''' </summary>
    Private Sub rbFbsSelect_CheckedChanged(sender As Object, e As EventArgs) Handles rbFbsSelectGlobal.CheckedChanged, rbFbsSelectLocal.CheckedChanged
        If (Not GUI_STARTING_UP) Then
            txtFbsSelectPhaseCh1.Text = ""
            txtFbsSelectPhaseCh2.Text = ""
            txtFbsSelectPhaseCh3.Text = ""
            txtFbsSelectPhaseCh4.Text = ""
            txtFbsSelectGainCh1.Text = ""
            txtFbsSelectGainCh2.Text = ""
            txtFbsSelectGainCh3.Text = ""
            txtFbsSelectGainCh4.Text = ""

            ' Global mode unlocks the toggle and subarray options. The toggle buttons follow the
            ' toggle checkbox, and the subarray index follows the subarray checkbox, which
            ' overrides the enable set just above.
            If (rbFbsSelectGlobal.Checked) Then
                chkLblToggleEnable.Enabled = True
                chkLblFbsSaEnable.Enabled = True
                nudFbsSaIndex.Enabled = True
                If (chkLblToggleEnable.Checked) Then
                    btnFbsToggleNow.Enabled = True
                    btnFbsToggleEnd.Enabled = True
                Else
                    btnFbsToggleNow.Enabled = False
                    btnFbsToggleEnd.Enabled = False
                End If
                If (chkLblFbsSaEnable.Checked) Then
                    nudFbsSaIndex.Enabled = True
                Else
                    nudFbsSaIndex.Enabled = False
                End If
            Else
                ' Local mode has no toggle or subarray options, so all of their controls are
                ' locked.
                btnFbsToggleNow.Enabled = False
                chkLblToggleEnable.Enabled = False
                chkLblFbsSaEnable.Enabled = False
                nudFbsSaIndex.Enabled = False
                btnFbsToggleNow.Enabled = False
                btnFbsToggleEnd.Enabled = False
            End If

            'Updates when the local/global selection is toggled
            If (chkFbsSelectAutoUpdate.Checked) Then
                ' Blanking the phase and gain boxes above before this write keeps them from
                ' showing values from the other mode.
                updateFBSLutSelection()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Derives the register address from the chosen name by reading a dut property, so a name such
    ''' as X reads property REG_X_ADDR. A name without a matching property fails inside
    ''' getPropertyValue.
    ''' </summary>
    Private Sub cbRegisterNames_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbRegisterNames.SelectedIndexChanged
        If (Not GUI_STARTING_UP) Then
            Dim propertyNameString As String = "REG_" + cbRegisterNames.Items(cbRegisterNames.SelectedIndex).ToString + "_ADDR"
            Dim addr As UInt16 = dut.getPropertyValue(propertyNameString)
            ' Setting a NumericUpDown value outside its Minimum and Maximum throws, so
            ' nudRegAddr's range must cover every register address.
            nudRegAddr.Value = addr
        End If
    End Sub

    ''' <summary>
    ''' Reads the register at nudRegAddr and shows it in nudRegValue. The log line uses the register
    ''' name when one is selected in cbRegisterNames, otherwise the numeric address.
    ''' </summary>
    Private Sub btnReadRegister_Click(sender As Object, e As EventArgs) Handles btnReadRegister.Click
        OpenBoard()
        Dim regAddress As UInt32 = nudRegAddr.Value
        Dim regValue As UInt32 = dut.ReadRegister(regAddress, 255)
        nudRegValue.Value = regValue
        If (cbRegisterNames.SelectedIndex > -1) Then
            logDebugRegisterObj.AddAddressedLogEntry(logWindow.readWriteEnum.READ, Convert.ToInt32(cbChipAddress.Items(cbChipAddress.SelectedIndex)), cbRegisterNames.Items(cbRegisterNames.SelectedIndex).ToString, regValue)
        Else
            ' CUShort throws on values above 65535, so address and value must fit 16 bits when
            ' logged without a name.
            logDebugRegisterObj.AddAddressedLogEntry(logWindow.readWriteEnum.READ, Convert.ToInt32(cbChipAddress.Items(cbChipAddress.SelectedIndex)), CUShort(nudRegAddr.Value), CUShort(regValue))
        End If
    End Sub

    ''' <summary>
    ''' Both values are captured before OpenBoard, so the write uses what the controls showed at the
    ''' click.
    ''' </summary>
    Private Sub btnWriteRegister_Click(sender As Object, e As EventArgs) Handles btnWriteRegister.Click
        Dim regAddress As UInt32 = nudRegAddr.Value
        Dim regValue As UInt32 = nudRegValue.Value

        ' On failure the handler returns before logging, so a failed write gets no WRITE line from
        ' this form.
        OpenBoard()
        Try
            dut.WriteRegister(regAddress, regValue, RF_LOAD.REGISTER_IMMEDIATE, 255)
        Catch ex As Exception
            ' A verified write that does not read back is reported; the Register Log holds its
            ' WRITE_ERROR line.
            Using New CenteredMessageBox(Me)
                MessageBox.Show("Exception in writing hardware" & vbCrLf & ex.Message)
            End Using
            Exit Sub
        End Try
        If (cbRegisterNames.SelectedIndex > -1) Then
            logDebugRegisterObj.AddAddressedLogEntry(logWindow.readWriteEnum.WRITE, Convert.ToInt32(cbChipAddress.Items(cbChipAddress.SelectedIndex)), cbRegisterNames.Items(cbRegisterNames.SelectedIndex).ToString, regValue)
        Else
            logDebugRegisterObj.AddAddressedLogEntry(logWindow.readWriteEnum.WRITE, Convert.ToInt32(cbChipAddress.Items(cbChipAddress.SelectedIndex)), CUShort(regAddress), CUShort(regValue))
        End If
    End Sub

    Private Sub btnClearDebugRegLog_Click(sender As Object, e As EventArgs) Handles btnClearDebugRegLog.Click
        txtRegisterRdWrLog.Clear()
    End Sub

    ''' <summary>
    ''' Walks every name dut.RegPropertyNames returns, resolves each to an address and reads it,
    ''' giving one READ log line per register in list order. An empty list reads nothing.
    ''' </summary>
    Private Sub btnReadAllRawRegisters_Click(sender As Object, e As EventArgs) Handles btnReadAllRawRegisters.Click
        OpenBoard()
        Dim regNames As List(Of String) = dut.RegPropertyNames
        Dim regAddress As UInt16 = 0
        Dim regValue As UInt32 = 0
        ' The address is held as UInt16, so every property value must fit 16 bits.
        For Each _regName As String In regNames
            regAddress = dut.getPropertyValue(_regName)
            regValue = dut.ReadRegister(regAddress, 255)
            logDebugRegisterObj.AddAddressedLogEntry(logWindow.readWriteEnum.READ, Convert.ToInt32(cbChipAddress.Items(cbChipAddress.SelectedIndex)), _regName, regValue)
        Next
    End Sub

    ''' <summary>
    ''' Redraws the edit table from fbsLut whenever editing is switched on or off.
    ''' </summary>
    Private Sub chkFbsEditEn_CheckedChanged(sender As Object, e As EventArgs) Handles chkFbsEditEn.CheckedChanged
        If (Not GUI_STARTING_UP) Then
            updateFbsEditTable()
        End If
    End Sub

    ''' <summary>
    ''' Validates the eight phase and gain boxes and stores the four channel entries in fbsLut, then
    ''' writes them to hardware. Nothing happens unless editing is enabled and both dut and fbsLut
    ''' exist.
    ''' </summary>
    Private Sub btnFbsEditProgramSend_Click(sender As Object, e As EventArgs) Handles btnFbsEditProgramSend.Click
        Dim index As UInt16 = nudFbsEditIdx.Value
        Dim lutSelect As LUT_SELECT
        If (rbFbsEditHorizontal.Checked) Then
            lutSelect = LUT_SELECT.HORIZONTAL_LUT
        Else
            lutSelect = LUT_SELECT.VERTICAL_LUT
        End If
        If (chkFbsEditEn.Checked) Then
            If (Not IsNothing(dut)) Then
                If (Not IsNothing(fbsLut)) Then
                    Dim entry0 As LutEntry = Nothing
                    Dim phaseValue As Byte = 0
                    ' Byte.TryParse accepts only whole numbers from 0 to 255, so text such as 300,
                    ' -1 or 1.5 fails. Boxes are checked in order (channel 1 phase, then gain,
                    ' then channel 2, and so on), and the first bad one shows its message and
                    ' returns before anything is stored.
                    If (Byte.TryParse(txtFbsEditPhaseCh1.Text, phaseValue) AndAlso phaseValue > -1 AndAlso phaseValue < 256) Then
                        entry0.phaseValue = phaseValue
                    Else
                        Using centeredMsgBox As New CenteredMessageBox(Me)
                            MessageBox.Show("Data entry error in channel 1 PS_SET value. Please correct and retry.")
                        End Using
                        Return
                    End If
                    Dim gainValue As Byte = 0
                    If (Byte.TryParse(txtFbsEditGainCh1.Text, gainValue) AndAlso gainValue > -1 AndAlso gainValue < 256) Then
                        entry0.gainValue = gainValue
                    Else
                        Using centeredMsgBox As New CenteredMessageBox(Me)
                            MessageBox.Show("Data entry error in channel 1 GAIN_SET value. Please correct and retry.")
                        End Using
                        Return
                    End If

                    Dim entry1 As LutEntry = Nothing
                    If (Byte.TryParse(txtFbsEditPhaseCh2.Text, phaseValue) AndAlso phaseValue > -1 AndAlso phaseValue < 256) Then
                        entry1.phaseValue = phaseValue
                    Else
                        Using centeredMsgBox As New CenteredMessageBox(Me)
                            MessageBox.Show("Data entry error in channel 2 PS_SET value. Please correct and retry.")
                        End Using
                        Return
                    End If
                    If (Byte.TryParse(txtFbsEditGainCh2.Text, gainValue) AndAlso gainValue > -1 AndAlso gainValue < 256) Then
                        entry1.gainValue = gainValue
                    Else
                        Using centeredMsgBox As New CenteredMessageBox(Me)
                            MessageBox.Show("Data entry error in channel 2 GAIN_SET value. Please correct and retry.")
                        End Using
                        Return
                    End If

                    Dim entry2 As LutEntry = Nothing
                    If (Byte.TryParse(txtFbsEditPhaseCh3.Text, phaseValue) AndAlso phaseValue > -1 AndAlso phaseValue < 256) Then
                        entry2.phaseValue = phaseValue
                    Else
                        Using centeredMsgBox As New CenteredMessageBox(Me)
                            MessageBox.Show("Data entry error in channel 3 PS_SET value. Please correct and retry.")
                        End Using
                        Return
                    End If
                    If (Byte.TryParse(txtFbsEditGainCh3.Text, gainValue) AndAlso gainValue > -1 AndAlso gainValue < 256) Then
                        entry2.gainValue = gainValue
                    Else
                        Using centeredMsgBox As New CenteredMessageBox(Me)
                            MessageBox.Show("Data entry error in channel 3 GAIN_SET value. Please correct and retry.")
                        End Using
                        Return
                    End If

                    Dim entry3 As LutEntry = Nothing
                    If (Byte.TryParse(txtFbsEditPhaseCh4.Text, phaseValue) AndAlso phaseValue > -1 AndAlso phaseValue < 256) Then
                        entry3.phaseValue = phaseValue
                    Else
                        Using centeredMsgBox As New CenteredMessageBox(Me)
                            MessageBox.Show("Data entry error in channel 4 PS_SET value. Please correct and retry.")
                        End Using
                        Return
                    End If
                    If (Byte.TryParse(txtFbsEditGainCh4.Text, gainValue) AndAlso gainValue > -1 AndAlso gainValue < 256) Then
                        entry3.gainValue = gainValue
                    Else
                        Using centeredMsgBox As New CenteredMessageBox(Me)
                            MessageBox.Show("Data entry error in channel 4 GAIN_SET value. Please correct and retry.")
                        End Using
                        Return
                    End If
                    ' fbsLut is updated before the hardware writes, so it keeps the new values
                    ' even if a write below fails.
                    fbsLut.Update(index, lutSelect, 0, entry0)
                    fbsLut.Update(index, lutSelect, 1, entry1)
                    fbsLut.Update(index, lutSelect, 2, entry2)
                    fbsLut.Update(index, lutSelect, 3, entry3)

                    ' The bar's maximum equals the four channel writes and each write advances it
                    ' once, unless a macro is running.
                    Try
                        Dim totalWrites As Integer = 4
                        ToolStripProgressBar.Value = 0
                        ToolStripProgressBar.Minimum = 0
                        ToolStripProgressBar.Step = 1
                        ToolStripProgressBar.Maximum = totalWrites
                        OpenBoard()
                        dut.WriteLutLocal(index, 0, lutSelect, entry0, 255)
                        ' Hardware channels run 0 to 3 while the log numbers them 1 to 4.
                        logBitFieldObj.AddFastBeamLocalLogEntry(logWindow.readWriteEnum.WRITE, Convert.ToInt32(cbChipAddress.Items(cbChipAddress.SelectedIndex)), index, 1)
                        If (Not RUNNING_MACRO) Then Invoke(Sub() updateProgressBar())
                        dut.WriteLutLocal(index, 1, lutSelect, entry1, 255)
                        logBitFieldObj.AddFastBeamLocalLogEntry(logWindow.readWriteEnum.WRITE, Convert.ToInt32(cbChipAddress.Items(cbChipAddress.SelectedIndex)), index, 2)
                        If (Not RUNNING_MACRO) Then Invoke(Sub() updateProgressBar())
                        dut.WriteLutLocal(index, 2, lutSelect, entry2, 255)
                        logBitFieldObj.AddFastBeamLocalLogEntry(logWindow.readWriteEnum.WRITE, Convert.ToInt32(cbChipAddress.Items(cbChipAddress.SelectedIndex)), index, 3)
                        If (Not RUNNING_MACRO) Then Invoke(Sub() updateProgressBar())
                        dut.WriteLutLocal(index, 3, lutSelect, entry3, 255)
                        logBitFieldObj.AddFastBeamLocalLogEntry(logWindow.readWriteEnum.WRITE, Convert.ToInt32(cbChipAddress.Items(cbChipAddress.SelectedIndex)), index, 4)
                        If (Not RUNNING_MACRO) Then Invoke(Sub() updateProgressBar())
                    Catch ex As Exception
                        ' The inner exception's message is preferred when present. Its text before
                        ' the colon is stripped by RemoveTextUpToColon before it is logged against
                        ' the chip address.
                        If (Not IsNothing(ex.InnerException)) Then
                            logBitFieldObj.AddAddressedLogEntry(Convert.ToInt32(cbChipAddress.Items(cbChipAddress.SelectedIndex)), logBitFieldObj.RemoveTextUpToColon(ex.InnerException.Message))
                            Using centeredMsgBox As New CenteredMessageBox(Me)
                                MessageBox.Show("Exception in writing fast beam steering entry to hardware" & vbCrLf & ex.InnerException.Message)
                                ' MessageBox.Show is modal, so resetFtdiBoardSyncGui runs only
                                ' after the user closes the message.
                                resetFtdiBoardSyncGui()
                            End Using
                        Else
                            logBitFieldObj.AddAddressedLogEntry(Convert.ToInt32(cbChipAddress.Items(cbChipAddress.SelectedIndex)), logBitFieldObj.RemoveTextUpToColon(ex.Message))
                            Using centeredMsgBox As New CenteredMessageBox(Me)
                                MessageBox.Show("Exception in writing fast beam steering entry to hardware" & vbCrLf & ex.Message)
                                resetFtdiBoardSyncGui()
                            End Using
                        End If
                        Return
                    End Try
                    ' On success the bar stops one step short of full, 3 of 4, and the restarted
                    ' timer clears it.
                    ToolStripProgressBar.Value = ToolStripProgressBar.Maximum - 1
                    If (Not RUNNING_MACRO) Then Invoke(Sub() updateProgressBar())
                    ToolStripSentLabel.ForeColor = Color.Black
                    ToolStripSentLabel.ForeColor = Color.Black
                    If (tmrProgressBarClear.Enabled) Then
                        tmrProgressBarClear.Enabled = False
                    End If
                    ToolStripSentLabel.Text = "FBS Entry Value Programmed!"
                    tmrProgressBarClear.Enabled = True
                    Invoke(Sub() updateTaskBar())
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Switching between the horizontal and vertical LUT refreshes the edit table for the newly
    ''' chosen side.
    ''' </summary>
    Private Sub rbFbsEditHorizontal_CheckedChanged(sender As Object, e As EventArgs) Handles rbFbsEditVertical.CheckedChanged, rbFbsEditHorizontal.CheckedChanged
        If (Not GUI_STARTING_UP) Then
            updateFbsEditTable()
        End If
    End Sub

    ''' <summary>
    ''' Blanks all eight edit boxes, then redraws the table, so unsent edits are discarded.
    ''' </summary>
    Private Sub btnFbsEditCancel_Click(sender As Object, e As EventArgs) Handles btnFbsEditCancel.Click
        txtFbsEditPhaseCh1.Text = ""
        txtFbsEditPhaseCh2.Text = ""
        txtFbsEditPhaseCh3.Text = ""
        txtFbsEditPhaseCh4.Text = ""
        txtFbsEditGainCh1.Text = ""
        txtFbsEditGainCh2.Text = ""
        txtFbsEditGainCh3.Text = ""
        txtFbsEditGainCh4.Text = ""
        updateFbsEditTable()
    End Sub

    ''' <summary>
    ''' Checking toggle mode with auto update on writes the selection at once, marks
    ''' TOGGLE_MODE_ACTIVE and locks the index slider and the update button until toggle mode is
    ''' cleared. With auto update off, checking the box changes nothing here.
    ''' </summary>
    Private Sub chkLblToggleEnable_CheckedChanged(sender As Object, e As EventArgs) Handles chkLblToggleEnable.CheckedChanged
        If (Not GUI_STARTING_UP) Then
            If (chkLblToggleEnable.Checked) Then
                If (chkFbsSelectAutoUpdate.Checked) Then
                    btnFbsToggleNow.Enabled = True
                    btnFbsToggleEnd.Enabled = True

                    updateFBSLutSelection()
                    TOGGLE_MODE_ACTIVE = True
                    zalnoriaTrkFbsSelectIndex.Enabled = False
                    btnFbsSelectUpdateNow.Enabled = False
                End If
            Else
                ' Unchecking always unlocks the index and update button, but EndFbsToggleMode runs
                ' only when toggle mode was started by the branch above.
                btnFbsToggleNow.Enabled = False
                btnFbsToggleEnd.Enabled = False
                zalnoriaTrkFbsSelectIndex.Enabled = True
                If (TOGGLE_MODE_ACTIVE) Then
                    EndFbsToggleMode()
                End If
                zalnoriaTrkFbsSelectIndex.Enabled = True
                btnFbsSelectUpdateNow.Enabled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' The subarray index is editable only while subarray mode is checked. This runs even during
    ''' startup.
    ''' </summary>
    Private Sub chkLblFbsSaEnable_CheckedChanged(sender As Object, e As EventArgs) Handles chkLblFbsSaEnable.CheckedChanged
        If (chkLblFbsSaEnable.Checked) Then
            nudFbsSaIndex.Enabled = True
        Else
            nudFbsSaIndex.Enabled = False
        End If
    End Sub

    Public Sub TabcontrolChipControl_SelectedIndexChanged(sender As Object, e As EventArgs) Handles tabControlChipControls.SelectedIndexChanged
        ' VB And evaluates both sides, so SelectedTab.Name is read even while GUI_STARTING_UP is
        ' set.
        If (Not GUI_STARTING_UP And tabControlChipControls.SelectedTab.Name = "tabPageAdc") Then
            displayAdvancedUserMessageBox("tabPageAdc")
        End If
    End Sub

    ''' <summary>
    ''' Every ADC sub-tab selection after startup asks the user again, passing the new tab's name.
    ''' </summary>
    Public Sub TabcontrolADC_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TabControlADC.SelectedIndexChanged
        If (Not GUI_STARTING_UP) Then
            displayAdvancedUserMessageBox(TabControlADC.SelectedTab.Name)
        End If
    End Sub

    ''' <summary>
    ''' Asks a Yes or No question over the form. Only No acts, and Yes leaves the selected tab as it
    ''' is.
    ''' </summary>
    Public Sub displayAdvancedUserMessageBox(ByRef tabName As String)
        Using centeredMsgBox As New CenteredMessageBox(Me)
            Dim UserResult As DialogResult = MessageBox.Show("This page is for advanced users only." & vbCrLf & "Do you wish to proceed?", "Advanced User Warning", MessageBoxButtons.YesNo)
            If UserResult = DialogResult.No Then
                ' Answering No always returns tabControlChipControls to its first page, also when
                ' the question came from TabControlADC.
                tabControlChipControls.SelectTab(0)
            End If
        End Using
    End Sub

    ''' <summary>
    ''' Counts the set bits of a 16-bit value by testing each of the bits 0 to 15 against a power of
    ''' two. For example, 11 (binary 1011) matches masks 1, 2 and 8, giving 3. Zero gives 0, and the
    ''' maximum is 16.
    ''' </summary>
    Public Function CountBitsSet(ByVal value As UInt16) As UInt16
        Dim count As UInt16 = 0
        For i As UInt16 = 0 To 15
            ' Math.Pow returns a Double, and CUShort turns it into the mask. The largest, 2^15 =
            ' 32768, still fits in UInt16.
            If (value And CUShort(Math.Pow(2, i))) > 0 Then
                count += 1
            End If
        Next

        Return count
    End Function

#Region "Enable Max Gain toolstrip menu controls"
    ''' <summary>
    ''' Macro that resets the device and then checks the horizontal transmit, horizontal enable and
    ''' master bias boxes, letting their handlers program the hardware.
    ''' </summary>
    Private Sub EnableTxH1H4MaxGainToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EnableTxH1H4MaxGainToolStripMenuItem.Click
        ' Freezes window redraw for FORM_HANDLE during the macro. The matching call with
        ' FORM_EMPTY_HANDLE at the end releases it.
        LockWindowUpdate(FORM_HANDLE)
        ' The gain-LUT option is cleared for the macro and restored afterwards only if it was set
        ' on entry.
        Dim retainGainLutState As Boolean = chkIncludeGainLUT.Checked
        If (retainGainLutState) Then chkIncludeGainLUT.Checked = False

        ' RUNNING_MACRO makes the handlers skip their progress bar refresh until the single
        ' refresh at the end.
        RUNNING_MACRO = True
        Me.SuspendLayout()
        'First, clear all of the current settings
        ClearAllSyncControls()
        programDeviceDefaults()

        'Then, set the appropriate values
        If chkLblTrxH.Checked Then
            ' Setting Checked to a value it already has raises no CheckedChanged, so an already
            ' checked box has its handler called directly to reprogram after the reset.
            chkLblTrxH_CheckedChanged(sender, e)
        Else
            chkLblTrxH.Checked = True
        End If
        chkLblHEn.Checked = True
        chkLblMasterBiasEn.Checked = True

        Me.ResumeLayout()
        RUNNING_MACRO = False
        If (retainGainLutState) Then chkIncludeGainLUT.Checked = True
        LockWindowUpdate(FORM_EMPTY_HANDLE)
        Invoke(Sub() updateProgressBar())
    End Sub

    ''' <summary>
    ''' Same macro as the horizontal one, for the vertical transmit path. Both H and V enables are
    ''' cleared first, after RUNNING_MACRO is set.
    ''' </summary>
    Private Sub EnableTxV1V4MaxGainToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EnableTxV1V4MaxGainToolStripMenuItem.Click
        LockWindowUpdate(FORM_HANDLE)
        Dim retainGainLutState As Boolean = chkIncludeGainLUT.Checked
        If (retainGainLutState) Then chkIncludeGainLUT.Checked = False
        RUNNING_MACRO = True

        ' Clearing a checked box raises its CheckedChanged handler now, before the reset below.
        If chkLblVEn.Checked Then
            chkLblVEn.Checked = False
        End If
        If chkLblHEn.Checked Then
            chkLblHEn.Checked = False
        End If

        Me.SuspendLayout()
        'First, clear all of the current settings
        ClearAllSyncControls()
        programDeviceDefaults()

        'Then, set the appropriate values
        If chkLblTrxV.Checked Then
            chkLblTrxV_CheckedChanged(sender, e)
        Else
            chkLblTrxV.Checked = True
        End If
        chkLblVEn.Checked = True
        chkLblMasterBiasEn.Checked = True

        Me.ResumeLayout()
        RUNNING_MACRO = False
        If (retainGainLutState) Then chkIncludeGainLUT.Checked = True
        LockWindowUpdate(FORM_EMPTY_HANDLE)
        Invoke(Sub() updateProgressBar())
    End Sub

    ''' <summary>
    ''' Enables horizontal and vertical transmit together. Here both enables are cleared before
    ''' RUNNING_MACRO is set, so their handlers run with progress refreshes still active.
    ''' </summary>
    Private Sub EnableTxHV14MaxGainToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EnableTxHV14MaxGainToolStripMenuItem.Click
        LockWindowUpdate(FORM_HANDLE)

        Dim retainGainLutState As Boolean = chkIncludeGainLUT.Checked
        If (retainGainLutState) Then chkIncludeGainLUT.Checked = False
        If chkLblVEn.Checked Then
            chkLblVEn.Checked = False
        End If
        If chkLblHEn.Checked Then
            chkLblHEn.Checked = False
        End If
        RUNNING_MACRO = True

        Me.SuspendLayout()
        'First, clear all of the current settings
        ClearAllSyncControls()
        programDeviceDefaults()

        'Then, set the appropriate values
        chkLblTrxV.Checked = True
        chkLblTrxH.Checked = True

        ' After the two assignments above both boxes are checked, so each handler is also called
        ' directly, whether or not the assignment already raised it.
        If chkLblTrxV.Checked Then
            chkLblTrxV_CheckedChanged(sender, e)
        Else
            chkLblTrxV.Checked = True
        End If
        If chkLblTrxH.Checked Then
            chkLblTrxH_CheckedChanged(sender, e)
        Else
            chkLblTrxH.Checked = True
        End If
        chkLblVEn.Checked = True
        chkLblHEn.Checked = True
        chkLblMasterBiasEn.Checked = True

        Me.ResumeLayout()
        RUNNING_MACRO = False
        If (retainGainLutState) Then chkIncludeGainLUT.Checked = True
        LockWindowUpdate(FORM_EMPTY_HANDLE)
        Invoke(Sub() updateProgressBar())
    End Sub

    ''' <summary>
    ''' Receive variant of the horizontal macro. It works by moving chkLblTrxH away from its checked
    ''' state.
    ''' </summary>
    Private Sub EnableRxH1H4MaxGainToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EnableRxH1H4MaxGainToolStripMenuItem.Click
        LockWindowUpdate(FORM_HANDLE)
        Dim retainGainLutState As Boolean = chkIncludeGainLUT.Checked
        If (retainGainLutState) Then chkIncludeGainLUT.Checked = False

        If chkLblVEn.Checked Then
            chkLblVEn.Checked = False
        End If
        If chkLblHEn.Checked Then
            chkLblHEn.Checked = False
        End If
        RUNNING_MACRO = True

        Me.SuspendLayout()
        'First, clear all of the current settings
        ClearAllSyncControls()
        programDeviceDefaults()


        'Then, set the appropriate values
        If chkLblTrxH.Checked Then
            ' When the box is checked, clearing it raises its handler. When it is already clear,
            ' the handler is called directly, so the handler runs either way with the box
            ' unchecked.
            chkLblTrxH.Checked = False
        Else
            chkLblTrxH_CheckedChanged(sender, e)
        End If
        chkLblHEn.Checked = True
        chkLblMasterBiasEn.Checked = True

        Me.ResumeLayout()
        RUNNING_MACRO = False
        If (retainGainLutState) Then chkIncludeGainLUT.Checked = True
        LockWindowUpdate(FORM_EMPTY_HANDLE)
        Invoke(Sub() updateProgressBar())
    End Sub
#End Region

End Class
