' Connects the form to the device object dut for fast beam steering (FBS) and gain lookup tables.
' It loads FBS and Tx/Rx gain tables from CSV files, writes the FBS table entry by entry to the
' chip address chosen in cbChipAddress, and handles the transmit/receive LUT checkboxes and the
' FBS select and toggle controls. The handlers share form-level flags: GUI_STARTING_UP and
' SETTING_DEFAULT_VALUES stop writes while controls are set from code, RUNNING_MACRO skips
' progress-bar refreshes, and FBS_COMMAND_EXECUTED records that FBS commands have run. Choosing an
' index with toggle enabled locks the selection controls until btnFbsToggleEnd ends toggle mode.
Imports F5xx8_DLL.F5xx8_DLL
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' After each device write, tmrProgressBarClear is stopped and restarted. tmrAutoClose is
    ''' switched on by the checkbox and toggle-end paths.
    ''' </summary>
    Private WithEvents tmrAutoClose, tmrProgressBarClear As System.Windows.Forms.Timer
    ''' <summary>
    ''' One calneTia field for the FBS select index, then one for each horizontal and vertical
    ''' channel 1 to 4, for Tx gain and for Rx gain. WithEvents lets Handles clauses attach to their
    ''' events.
    ''' </summary>
    Friend WithEvents galvaRaFbsSelectIndex As calneTia
    Friend WithEvents galvaRaTxGainSetV4 As calneTia
    Friend WithEvents galvaRaTxGainSetV3 As calneTia
    Friend WithEvents galvaRaTxGainSetV2 As calneTia
    Friend WithEvents galvaRaTxGainSetV1 As calneTia
    Friend WithEvents galvaRaTxGainSetH4 As calneTia
    Friend WithEvents galvaRaTxGainSetH3 As calneTia
    Friend WithEvents galvaRaTxGainSetH2 As calneTia
    Friend WithEvents galvaRaTxGainSetH1 As calneTia
    Friend WithEvents galvaRaRxGainSetV4 As calneTia
    Friend WithEvents galvaRaRxGainSetV3 As calneTia
    Friend WithEvents galvaRaRxGainSetV2 As calneTia
    Friend WithEvents galvaRaRxGainSetV1 As calneTia
    Friend WithEvents galvaRaRxGainSetH4 As calneTia
    Friend WithEvents galvaRaRxGainSetH3 As calneTia
    Friend WithEvents galvaRaRxGainSetH2 As calneTia
    Friend WithEvents galvaRaRxGainSetH1 As calneTia
    '=====================================================================
    Private Sub txtFbsEdit_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles _
        txtFbsEditPhaseCh1.Validating, txtFbsEditPhaseCh2.Validating, txtFbsEditPhaseCh3.Validating, _
        txtFbsEditPhaseCh4.Validating, txtFbsEditGainCh2.Validating, txtFbsEditGainCh1.Validating, _
        txtFbsEditGainCh3.Validating, txtFbsEditGainCh4.Validating
        ' Byte.TryParse accepts only whole numbers from 0 to 255, so phase and gain entries
        ' outside that range are rejected. The boxes are checked only while editing is on.
        If Not chkFbsEditEn.Checked Then Exit Sub
        ' Eight phase and gain boxes share this handler, so sender identifies which box to check
        ' and refocus.
        Dim tb As TextBox = DirectCast(sender, TextBox)
        Dim parsedByte As Byte = 0

        ' For example, "255" passes, while "256", "-1", "12.5" and empty text all fail.
        If Not Byte.TryParse(tb.Text, parsedByte) Then
            Using (New CenteredMessageBox(Me))
                ' Focus and selection are set before the message box, so after it closes the user
                ' types straight over the rejected text.
                tb.Focus()
                tb.SelectAll()
                MessageBox.Show("Please check the data entered. It is not in the correct format.", "Invalid data", _
                                MessageBoxButtons.OK, MessageBoxIcon.Error)
                ' Cancelling validation keeps focus in the box. The user cannot leave it until the
                ' value parses or editing is switched off.
                e.Cancel = True
            End Using
        End If
    End Sub
    '=====================================================================
    Public Sub writeFastBeamSteeringLut()
        ' A device and a loaded table are both required. If either is missing, nothing happens,
        ' not even a progress-bar reset.
        If Not IsNothing(dut) Then
            If Not IsNothing(fbsLut) Then
                ' The number of writes is polarities times entries. For example, 2 polarities of
                ' 64 entries give a progress maximum of 128. CUShort throws OverflowException
                ' above 65535, and this line is outside the Try.
                Dim totalNum As UInt16 = CUShort(fbsLut.NUM_POLARITIES * fbsLut.NUM_ENTRIES)

                ToolStripProgressBar.Value = 0
                ToolStripProgressBar.Minimum = 0
                ToolStripProgressBar.Step = 1
                ToolStripProgressBar.Maximum = totalNum

                Try
                    If Not IsNothing(fbsLut) Then
                        ' Write these to the device
                        For p As Byte = 0 To fbsLut.NUM_POLARITIES - 1
                            ' The loop byte p does two jobs: it is passed raw to
                            ' GetLookupTableEntry and cast to LUT_SELECT for WriteLutLocal. So
                            ' polarity index n must match enum value n.
                            Dim polarity As LUT_SELECT = DirectCast(p, LUT_SELECT)

                            For i As UInt16 = 0 To fbsLut.NUM_ENTRIES - 1
                                ' The array has upper bound 3, which gives four elements, one for
                                ' each x from 0 to 3. A new array is built for each entry before
                                ' it is written.
                                Dim fbsLutEntry(3) As LutEntry
                                Dim x As Byte
                                For x = 0 To 3
                                    fbsLutEntry(x) = fbsLut.GetLookupTableEntry(i, p, x)
                                Next

                                ' The chip address is read from the combo box's selected item on
                                ' every write. Convert.ToByte needs that item to convert to a
                                ' value from 0 to 255.
                                dut.WriteLutLocal(i, polarity, fbsLutEntry, Convert.ToByte(cbChipAddress.Items(cbChipAddress.SelectedIndex)))
                                ' Me.Invoke runs the refresh on the form's UI thread and waits for
                                ' it to finish. Macros skip it, so a macro-driven write does not
                                ' update the bar per entry.
                                If (Not RUNNING_MACRO) Then Me.Invoke(Sub() updateProgressBar())
                            Next
                        Next
                    End If
                Catch ex As Exception
                    ' The first exception ends both loops, so later entries are not written. When
                    ' the exception wraps another, the inner message is the one logged against the
                    ' chip address and shown.
                    If Not IsNothing(ex.InnerException) Then
                        logBitFieldObj.AddAddressedLogEntry(Convert.ToInt32(cbChipAddress.Items(cbChipAddress.SelectedIndex)), _
                                                            logBitFieldObj.RemoveTextUpToColon(ex.InnerException.Message))
                        Using (New CenteredMessageBox(Me))
                            MessageBox.Show("Exception in writing fast beam steering entry to hardware" & vbNewLine & ex.InnerException.Message)
                        End Using
                    Else
                        logBitFieldObj.AddAddressedLogEntry(Convert.ToInt32(cbChipAddress.Items(cbChipAddress.SelectedIndex)), _
                                                            logBitFieldObj.RemoveTextUpToColon(ex.Message))
                        Using (New CenteredMessageBox(Me))
                            MessageBox.Show("Exception in writing fast beam steering entry to hardware" & vbNewLine & ex.Message)
                        End Using
                    End If
                End Try

                ' These steps run after success and failure alike, so the bar and label are always
                ' handed to the clear timer.
                ToolStripSentLabel.ForeColor = Color.Black
                ' Turning the timer off and back on restarts its interval. Clearing then happens a
                ' full interval after this write, not after an earlier one.
                If tmrProgressBarClear.Enabled Then tmrProgressBarClear.Enabled = False
                tmrProgressBarClear.Enabled = True
                Me.Invoke(Sub() updateTaskBar())
            End If
        End If

    End Sub
    '=====================================================================
    Private Sub OpenFastBeamSteeringLutMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles OpenFastBeamSteeringLutMenuItem.Click
        ' Loading needs an existing fbsLut but no device. The new table is built from the file
        ' alone and only reaches hardware through writeFastBeamSteeringLut.
        If Not IsNothing(fbsLut) Then

            Dim openFileDialog1 As New OpenFileDialog()

            ' With CheckFileExists off, the dialog accepts a name that does not exist. The
            ' constructor then fails and the Catch below reports it.
            openFileDialog1.CheckFileExists = False
            openFileDialog1.AddExtension = True
            openFileDialog1.CheckPathExists = True
            openFileDialog1.Filter = "CSV Files (*.csv)|*.csv"
            openFileDialog1.DefaultExt = ".csv"
            openFileDialog1.SupportMultiDottedExtensions = True
            openFileDialog1.ValidateNames = True
            openFileDialog1.Title = "Select the fast beam steering lookup table to load:"
            ' fbsLutOpenPath carries the last folder between opens, so the dialog reopens where
            ' the previous file was chosen.
            openFileDialog1.InitialDirectory = fbsLutOpenPath

            ' Any result other than Cancel counts as acceptance.
            If (openFileDialog1.ShowDialog() <> DialogResult.Cancel) Then

                Dim fileFound As String = openFileDialog1.FileName
                ' The folder is remembered before loading is tried, so a failed load still moves
                ' the next dialog's start folder.
                fbsLutOpenPath = System.IO.Path.GetDirectoryName(fileFound)
                Try
                    ' fbsLut is replaced only when the constructor completes. On failure, the
                    ' reader's own refusal included, the previous table stays in use.
                    fbsLut = New f5xx8_FastBeamSteeringLut(fileFound, Me)
                Catch ex As Exception
                    Using (New CenteredMessageBox(Me))
                        MessageBox.Show("Unable to load the fast beam steering lookup table file for the device" & _
                                      " selected." & vbNewLine & openFileDialog1.FileName & "Please make sure" & _
                                      " the file is present.  Please restore the file or reinstall the" & _
                                      " software." & vbNewLine & "The application will now exit.")
                    End Using
                    ' Leaving here skips the success message, so the user sees only the failure
                    ' box.
                    Exit Sub
                End Try
                Using (New CenteredMessageBox(Me))
                    MessageBox.Show("Fast Beam Steering lookup table loaded successfully.", _
                                    "Fast Beam Steering lookup table load completed", _
                                    MessageBoxButtons.OK, MessageBoxIcon.Information)
                End Using
            End If
        End If
    End Sub
    '=====================================================================
    Private Sub OpenTxGainLutMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles OpenTxGainLutMenuItem.Click
        ' The Tx table is stored into dut.TX_VGA_LUT, so nothing is done without a device.
        If IsNothing(dut) Then Exit Sub
        Dim openFileDialog1 As New OpenFileDialog()

        openFileDialog1.CheckFileExists = False
        openFileDialog1.AddExtension = True
        openFileDialog1.CheckPathExists = True
        openFileDialog1.Filter = "CSV Files (*.csv)|*.csv"
        openFileDialog1.DefaultExt = ".csv"
        openFileDialog1.SupportMultiDottedExtensions = True
        openFileDialog1.ValidateNames = True
        openFileDialog1.Title = "Select the tx gain lookup table to load:"
        openFileDialog1.InitialDirectory = txGainLutOpenPath

        If (openFileDialog1.ShowDialog() <> DialogResult.Cancel) Then

            Dim fileFound As String = openFileDialog1.FileName
            txGainLutOpenPath = System.IO.Path.GetDirectoryName(fileFound)
            Try
                ' The file is parsed into a separate f5xx8_GainLut. dut's current table stays in
                ' place until the size and index checks pass.
                Dim newGainLut As f5xx8_GainLut = New f5xx8_GainLut(fileFound, Me)

                ' Tables shorter than MIN_NUM_ENTRIES go to the plain error box in the Else branch
                ' and are never applied.
                If (newGainLut.lutSize >= newGainLut.MIN_NUM_ENTRIES) Then
                    Dim gainLut As Dictionary(Of Integer, UInt32) = newGainLut.lut
                    Dim validGain As Boolean = True
                    Dim x As Integer

                    ' Every key from 0 to lutSize-1 must be present. For example, lutSize 4 with
                    ' keys {0,1,2,4} fails because 3 is missing. The loop does not stop early, but
                    ' one missing key is enough.
                    For x = 0 To newGainLut.lutSize - 1
                        If Not gainLut.ContainsKey(x) Then validGain = False
                    Next

                    If validGain Then
                        ' dut receives the parsed dictionary object itself.
                        dut.TX_VGA_LUT = newGainLut.lut
                    Else
                        Using (New CenteredMessageBox(Me))
                            MessageBox.Show("Tx Gain lookup table load was not successful and was not applied." & vbNewLine & _
                                            "The table does not contain consecutive indexes.", _
                                            "Tx Gain table not loaded", _
                                            MessageBoxButtons.OK, MessageBoxIcon.Error)
                        End Using
                        Exit Sub
                    End If

                    ' Reruns the table-enable checkbox handler, with this menu's sender and
                    ' arguments, after the new table is in dut.
                    chkTxGainTableEnable_CheckedChanged(sender, e)
                    ' SEND_SLIDER_DATA is True only while the eight Tx sliders are moved to their
                    ' maxValue, and is lowered straight after.
                    SEND_SLIDER_DATA = True
                    zalnoriaTrkTxGainSetH1.Value = zalnoriaTrkTxGainSetH1.maxValue
                    zalnoriaTrkTxGainSetH2.Value = zalnoriaTrkTxGainSetH2.maxValue
                    zalnoriaTrkTxGainSetH3.Value = zalnoriaTrkTxGainSetH3.maxValue
                    zalnoriaTrkTxGainSetH4.Value = zalnoriaTrkTxGainSetH4.maxValue
                    zalnoriaTrkTxGainSetV1.Value = zalnoriaTrkTxGainSetV1.maxValue
                    zalnoriaTrkTxGainSetV2.Value = zalnoriaTrkTxGainSetV2.maxValue
                    zalnoriaTrkTxGainSetV3.Value = zalnoriaTrkTxGainSetV3.maxValue
                    zalnoriaTrkTxGainSetV4.Value = zalnoriaTrkTxGainSetV4.maxValue
                    SEND_SLIDER_DATA = False
                    Using (New CenteredMessageBox(Me))
                        MessageBox.Show("Tx Gain table loaded successfully.", _
                                        "Tx Gain lookup table load completed", _
                                        MessageBoxButtons.OK, MessageBoxIcon.Information)
                    End Using
                Else
                    Using (New CenteredMessageBox(Me))
                        MessageBox.Show("Tx Gain lookup table load was not successful and was not applied.", _
                                        "Tx Gain table not loaded", _
                                        MessageBoxButtons.OK, MessageBoxIcon.Error)
                    End Using
                End If
            Catch ex As Exception
                ' Any exception inside the Try ends here, whether from reading the file or from
                ' the later steps.
                Using (New CenteredMessageBox(Me))
                    MessageBox.Show("Unable to load the Tx gain lookup table file for the device" & _
                                      " selected." & vbNewLine & openFileDialog1.FileName & "Please" & _
                                      " make sure the file is present.  Please restore the file or" & _
                                      " reinstall the software." & vbNewLine & "The old table will be used.")
                End Using
                Exit Sub
            End Try
        End If
    End Sub
    '=====================================================================
    Private Sub OpenRxGainLutMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles OpenRxGainLutMenuItem.Click
        ' Follows the same sequence as the Tx loader, but uses rxGainLutOpenPath, dut.RX_VGA_LUT,
        ' the Rx enable handler and the Rx sliders.
        If IsNothing(dut) Then Exit Sub
        Dim openFileDialog1 As New OpenFileDialog()

        openFileDialog1.CheckFileExists = False
        openFileDialog1.AddExtension = True
        openFileDialog1.CheckPathExists = True
        openFileDialog1.Filter = "CSV Files (*.csv)|*.csv"
        openFileDialog1.DefaultExt = ".csv"
        openFileDialog1.SupportMultiDottedExtensions = True
        openFileDialog1.ValidateNames = True
        openFileDialog1.Title = "Select the rx gain lookup table to load:"
        openFileDialog1.InitialDirectory = rxGainLutOpenPath

        If (openFileDialog1.ShowDialog() <> DialogResult.Cancel) Then

            Dim fileFound As String = openFileDialog1.FileName
            rxGainLutOpenPath = System.IO.Path.GetDirectoryName(fileFound)
            Try
                Dim newGainLut As f5xx8_GainLut = New f5xx8_GainLut(fileFound, Me)

                If (newGainLut.lutSize >= newGainLut.MIN_NUM_ENTRIES) Then
                    Dim gainLut As Dictionary(Of Integer, UInt32) = newGainLut.lut
                    Dim validGain As Boolean = True
                    Dim x As Integer

                    ' The same consecutive-key rule applies: keys 0 to lutSize-1 must all exist.
                    For x = 0 To newGainLut.lutSize - 1
                        If Not gainLut.ContainsKey(x) Then validGain = False
                    Next

                    If validGain Then
                        ' The Rx table is replaced only after both checks pass. On the gap error,
                        ' the method leaves with the old table in place.
                        dut.RX_VGA_LUT = newGainLut.lut
                    Else
                        Using (New CenteredMessageBox(Me))
                            MessageBox.Show("Rx VGA Gain lookup table load was not successful and was not applied." & vbNewLine & _
                                            "The table does not contain consecutive indexes.", _
                                            "Rx Gain table not loaded", _
                                            MessageBoxButtons.OK, MessageBoxIcon.Error)
                        End Using
                        Exit Sub
                    End If

                    ' The Rx enable handler is rerun only after the new table has been assigned.
                    chkRxGainTableEnable_CheckedChanged(sender, e)
                    SEND_SLIDER_DATA = True
                    zalnoriaTrkRxGainSetH1.Value = zalnoriaTrkRxGainSetH1.maxValue
                    zalnoriaTrkRxGainSetH2.Value = zalnoriaTrkRxGainSetH2.maxValue
                    zalnoriaTrkRxGainSetH3.Value = zalnoriaTrkRxGainSetH3.maxValue
                    zalnoriaTrkRxGainSetH4.Value = zalnoriaTrkRxGainSetH4.maxValue
                    zalnoriaTrkRxGainSetV1.Value = zalnoriaTrkRxGainSetV1.maxValue
                    zalnoriaTrkRxGainSetV2.Value = zalnoriaTrkRxGainSetV2.maxValue
                    zalnoriaTrkRxGainSetV3.Value = zalnoriaTrkRxGainSetV3.maxValue
                    zalnoriaTrkRxGainSetV4.Value = zalnoriaTrkRxGainSetV4.maxValue
                    SEND_SLIDER_DATA = False
                    Using (New CenteredMessageBox(Me))
                        MessageBox.Show("Rx Gain table loaded successfully.", _
                                        "Rx VGA Gain lookup table load completed", _
                                        MessageBoxButtons.OK, MessageBoxIcon.Information)
                    End Using
                Else
                    Using (New CenteredMessageBox(Me))
                        MessageBox.Show("Rx VGA Gain lookup table load was not successful and was not applied.", _
                                        "Rx Gain table not loaded", _
                                        MessageBoxButtons.OK, MessageBoxIcon.Error)
                    End Using
                End If
            Catch ex As Exception
                Using (New CenteredMessageBox(Me))
                    MessageBox.Show("Unable to load the Rx gain lookup table file for the device" & _
                                      " selected." & vbNewLine & openFileDialog1.FileName & "Please" & _
                                      " make sure the file is present.  Please restore the file or" & _
                                      " reinstall the software." & vbNewLine & "The old table will be used.")
                End Using
                Exit Sub
            End Try
        End If
    End Sub
    '=====================================================================
    Private Sub tabPageBasicControl_Enter(ByVal sender As Object, ByVal e As System.EventArgs)
        ' The prompt appears only after FBS commands have run. Yes only clears
        ' FBS_COMMAND_EXECUTED here. No leaves it set, so the warning returns on every later
        ' entry.
        If FBS_COMMAND_EXECUTED Then
            Dim reSync As DialogResult = DialogResult.None

            Using (New CenteredMessageBox(Me))
                reSync = MessageBox.Show("The controls on this page are now out of sync with device" & vbNewLine & _
                                         "programmed stateas FAST BEAM STEERING mode has been used." & vbNewLine & _
                                         "Do you want to program the controls to re-sync the manual" & vbNewLine & _
                                         "controls to Device-under-test?", "Controls out of sync warning", _
                                         MessageBoxButtons.YesNo, MessageBoxIcon.Information)
            End Using
            If reSync = DialogResult.Yes Then
                FBS_COMMAND_EXECUTED = False
            End If
        End If
    End Sub
    '=====================================================================
    Private Sub btnReadSramError_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReadSramError.Click
        If Not IsNothing(dut) Then
            ' OpenBoard(Nothing) is called before each read.
            OpenBoard(Nothing)

            ' Resetting to 0 first means the box changes, and raises ValueChanged, even when the
            ' new reading equals the old one (unless the reading is 0). A reading outside the
            ' box's Minimum and Maximum makes the Value setter throw.
            nudSramErrors.Value = 0
            nudSramErrors.Value = CDec(dut.SRAM_ERR)
        End If
    End Sub
    '=====================================================================
    Private Sub btnReadSramDone_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReadSramDone.Click
        If Not IsNothing(dut) Then
            OpenBoard(Nothing)

            nudSramDone.Value = 0
            nudSramDone.Value = CDec(dut.SRAM_DONE)
        End If
    End Sub
    '=====================================================================
    Private Sub btnReadSramCRC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReadSramCRC.Click
        If Not IsNothing(dut) Then
            OpenBoard(Nothing)

            nudSramResult.Value = 0
            nudSramResult.Value = CDec(dut.CRC_RESULT)
        End If
    End Sub
    '=====================================================================
    Private Sub btnReadPcmData_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        btnReadPcmData1.Click, btnReadPcmData2.Click, btnReadPcmData3.Click
        If Not IsNothing(dut) Then
            OpenBoard(Nothing)

            ' Each box is bound read-only to its DATA_CHn field; the flag keeps control_ValueChanged
            ' from writing the value read back to the device.
            Dim pcmBox As NumericUpDown = If(sender Is btnReadPcmData1, nudPcmData1, If(sender Is btnReadPcmData2, nudPcmData2, nudPcmData3))
            ' The same sender test picks the field. Any sender other than buttons 1 and 2 reads
            ' DATA_CH3.
            Dim pcmData As Decimal = CDec(If(sender Is btnReadPcmData1, dut.DATA_CH1, If(sender Is btnReadPcmData2, dut.DATA_CH2, dut.DATA_CH3)))
            SETTING_DEFAULT_VALUES = True
            pcmBox.Value = pcmData
            SETTING_DEFAULT_VALUES = False
        End If
    End Sub
    '=====================================================================
    Private Sub chkLblTrxVlut_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkLblTrxVlut.CheckedChanged
        ' The SETTING_DEFAULT_VALUES test breaks the loop with chkLblTrxV. This handler raises the
        ' flag before setting chkLblTrxV.Checked, and that box's handler then returns at once.
        If (Not GUI_STARTING_UP And Not SETTING_DEFAULT_VALUES) Then
            If Not IsNothing(dut) Then
                OpenBoard(Nothing)

                ' With auto transmit/receive on, the V LUT pointer follows the checkbox:
                ' FBS_GUI_TX_INDEX when checked, FBS_GUI_RX_INDEX when not. It is set on both the
                ' numeric box and dut's class variable, with the flag raised around the box
                ' change.
                If chkLblTrxLutAutoTrx.Checked Then
                    SETTING_DEFAULT_VALUES = True
                    If chkLblTrxVlut.Checked Then
                        nudVlutTablePointer.Value = F5xx8_DLL.F5xx8.FBS_GUI_TX_INDEX
                        dut.SetClassVariableValue("VLUT_PTR", F5xx8_DLL.F5xx8.FBS_GUI_TX_INDEX)
                    Else
                        nudVlutTablePointer.Value = F5xx8_DLL.F5xx8.FBS_GUI_RX_INDEX
                        dut.SetClassVariableValue("VLUT_PTR", F5xx8_DLL.F5xx8.FBS_GUI_RX_INDEX)
                    End If
                    SETTING_DEFAULT_VALUES = False
                End If

                ' Converting Boolean to UShort gives 0 for False and 65535 for True. VLUT_TRN is
                ' written through its property, while V_TRN is only updated through
                ' SetClassVariableValue.
                dut.VLUT_TRN = CType(chkLblTrxVlut.Checked, UShort)
                SETTING_DEFAULT_VALUES = True
                dut.SetClassVariableValue("V_TRN", CType(chkLblTrxVlut.Checked, UShort))
                chkLblTrxV.Checked = chkLblTrxVlut.Checked
                SETTING_DEFAULT_VALUES = False

                tmrAutoClose.Enabled = True

                ' A single programmed value shows the bar at 98 of 100. The label reports success
                ' and the clear timer restarts.
                ToolStripProgressBar.Maximum = 100
                ToolStripProgressBar.Value = 98
                If (Not RUNNING_MACRO) Then Me.Invoke(Sub() updateProgressBar())
                ToolStripSentLabel.ForeColor = Color.Black
                ToolStripSentLabel.Text = "Device Value Programmed!"
                If tmrProgressBarClear.Enabled Then tmrProgressBarClear.Enabled = False
                tmrProgressBarClear.Enabled = True
            End If
        End If
    End Sub
    '=====================================================================
    Private Sub chkLblTrxHlut_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkLblTrxHlut.CheckedChanged
        ' Mirrors the V LUT handler for the H side, using HLUT_TRN, H_TRN, HLUT_PTR and
        ' chkLblTrxH.
        If (Not GUI_STARTING_UP And Not SETTING_DEFAULT_VALUES) Then
            If Not IsNothing(dut) Then
                OpenBoard(Nothing)

                If chkLblTrxLutAutoTrx.Checked Then
                    SETTING_DEFAULT_VALUES = True
                    If chkLblTrxHlut.Checked Then
                        nudHlutTablePointer.Value = F5xx8_DLL.F5xx8.FBS_GUI_TX_INDEX
                        dut.SetClassVariableValue("HLUT_PTR", F5xx8_DLL.F5xx8.FBS_GUI_TX_INDEX)
                    Else
                        nudHlutTablePointer.Value = F5xx8_DLL.F5xx8.FBS_GUI_RX_INDEX
                        dut.SetClassVariableValue("HLUT_PTR", F5xx8_DLL.F5xx8.FBS_GUI_RX_INDEX)
                    End If
                    SETTING_DEFAULT_VALUES = False
                End If

                dut.HLUT_TRN = CType(chkLblTrxHlut.Checked, UShort)
                SETTING_DEFAULT_VALUES = True
                dut.SetClassVariableValue("H_TRN", CType(chkLblTrxHlut.Checked, UShort))
                chkLblTrxH.Checked = chkLblTrxHlut.Checked
                SETTING_DEFAULT_VALUES = False

                tmrAutoClose.Enabled = True

                ToolStripProgressBar.Maximum = 100
                ToolStripProgressBar.Value = 98
                If (Not RUNNING_MACRO) Then Me.Invoke(Sub() updateProgressBar())
                ToolStripSentLabel.ForeColor = Color.Black
                ToolStripSentLabel.Text = "Device Value Programmed!"
                If tmrProgressBarClear.Enabled Then tmrProgressBarClear.Enabled = False
                tmrProgressBarClear.Enabled = True
            End If
        End If
    End Sub
    '=====================================================================
    Private Sub chkLblTrxV_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkLblTrxV.CheckedChanged
        ' This is the reverse path: V_TRN is written through its property and VLUT_TRN is recorded
        ' via SetClassVariableValue. chkLblTrxVlut is mirrored while the flag is up, so its
        ' handler returns without writing.
        If (Not GUI_STARTING_UP And Not SETTING_DEFAULT_VALUES) Then
            If Not IsNothing(dut) Then
                OpenBoard(Nothing)

                dut.V_TRN = CType(chkLblTrxV.Checked, UShort)
                SETTING_DEFAULT_VALUES = True
                dut.SetClassVariableValue("VLUT_TRN", CType(chkLblTrxV.Checked, UShort))
                chkLblTrxVlut.Checked = chkLblTrxV.Checked
                If chkLblTrxLutAutoTrx.Checked Then
                    ' chkLblTrxVlut was just copied from chkLblTrxV, so the pointer follows this
                    ' box's state.
                    If chkLblTrxVlut.Checked Then
                        nudVlutTablePointer.Value = F5xx8_DLL.F5xx8.FBS_GUI_TX_INDEX
                        dut.SetClassVariableValue("VLUT_PTR", F5xx8_DLL.F5xx8.FBS_GUI_TX_INDEX)
                    Else
                        nudVlutTablePointer.Value = F5xx8_DLL.F5xx8.FBS_GUI_RX_INDEX
                        dut.SetClassVariableValue("VLUT_PTR", F5xx8_DLL.F5xx8.FBS_GUI_RX_INDEX)
                    End If
                End If
                SETTING_DEFAULT_VALUES = False

                tmrAutoClose.Enabled = True

                ToolStripProgressBar.Maximum = 100
                ToolStripProgressBar.Value = 98
                If (Not RUNNING_MACRO) Then Me.Invoke(Sub() updateProgressBar())
                ToolStripSentLabel.ForeColor = Color.Black
                ToolStripSentLabel.Text = "Device Value Programmed!"
                If tmrProgressBarClear.Enabled Then tmrProgressBarClear.Enabled = False
                tmrProgressBarClear.Enabled = True
            End If
        End If
    End Sub
    '=====================================================================
    Private Sub chkLblTrxH_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkLblTrxH.CheckedChanged
        ' Mirrors chkLblTrxV_CheckedChanged for the H side, keeping chkLblTrxHlut and HLUT_PTR in
        ' step.
        If (Not GUI_STARTING_UP And Not SETTING_DEFAULT_VALUES) Then
            If Not IsNothing(dut) Then
                OpenBoard(Nothing)

                dut.H_TRN = CType(chkLblTrxH.Checked, UShort)
                SETTING_DEFAULT_VALUES = True
                dut.SetClassVariableValue("HLUT_TRN", CType(chkLblTrxH.Checked, UShort))
                chkLblTrxHlut.Checked = chkLblTrxH.Checked
                If chkLblTrxLutAutoTrx.Checked Then
                    If chkLblTrxHlut.Checked Then
                        nudHlutTablePointer.Value = F5xx8_DLL.F5xx8.FBS_GUI_TX_INDEX
                        dut.SetClassVariableValue("HLUT_PTR", F5xx8_DLL.F5xx8.FBS_GUI_TX_INDEX)
                    Else
                        nudHlutTablePointer.Value = F5xx8_DLL.F5xx8.FBS_GUI_RX_INDEX
                        dut.SetClassVariableValue("HLUT_PTR", F5xx8_DLL.F5xx8.FBS_GUI_RX_INDEX)
                    End If
                End If
                SETTING_DEFAULT_VALUES = False

                tmrAutoClose.Enabled = True

                ToolStripProgressBar.Maximum = 100
                ToolStripProgressBar.Value = 98
                If (Not RUNNING_MACRO) Then Me.Invoke(Sub() updateProgressBar())
                ToolStripSentLabel.ForeColor = Color.Black
                ToolStripSentLabel.Text = "Device Value Programmed!"
                If tmrProgressBarClear.Enabled Then tmrProgressBarClear.Enabled = False
                tmrProgressBarClear.Enabled = True
            End If
        End If
    End Sub
    '=====================================================================
    Private Sub chkLblTrxLutAutoTrx_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkLblTrxLutAutoTrx.CheckedChanged
        ' Ignored during startup and with no device. Otherwise it copies the checkbox into
        ' dut.autoStoreSetValuesInLUT.
        If Not GUI_STARTING_UP AndAlso Not IsNothing(dut) Then
            dut.autoStoreSetValuesInLUT = chkLblTrxLutAutoTrx.Checked
        End If
    End Sub
    '=====================================================================
    Private Sub rbFbsSelectTx_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbFbsSelectRx.CheckedChanged, _
        rbFbsSelectTx.CheckedChanged
        ' CheckedChanged fires for the radio being cleared and for the one being set. With
        ' auto-update on, one switch calls updateFBSLutSelection twice.
        If Not GUI_STARTING_UP Then
            If chkFbsSelectAutoUpdate.Checked Then updateFBSLutSelection()
        End If
    End Sub
    '=====================================================================
    Private Sub rbFbsSelectHorizontal_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbFbsSelectVertical.CheckedChanged, _
        rbFbsSelectHorizontal.CheckedChanged
        If Not GUI_STARTING_UP Then
            If chkFbsSelectAutoUpdate.Checked Then updateFBSLutSelection()
        End If
    End Sub
    '=====================================================================
    Private Sub zalnoriaTrkFbsSelectIndex_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles zalnoriaTrkFbsSelectIndex.ValueChanged
        ' With toggle enabled, sending a selection locks the index slider and Update Now and
        ' unlocks the two toggle buttons. btnFbsToggleEnd_Click reverses this.
        If Not GUI_STARTING_UP Then
            If chkFbsSelectAutoUpdate.Checked Then
                updateFBSLutSelection()
                If chkLblToggleEnable.Checked Then
                    btnFbsSelectUpdateNow.Enabled = False
                    zalnoriaTrkFbsSelectIndex.Enabled = False
                    btnFbsToggleEnd.Enabled = True
                    btnFbsToggleNow.Enabled = True
                End If
            End If
        End If
    End Sub
    '=====================================================================
    Private Sub btnFbsSelectUpdateNow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFbsSelectUpdateNow.Click
        ' Update Now sends even with auto-update off, and has no startup check.
        updateFBSLutSelection()
        If chkLblToggleEnable.Checked Then
            btnFbsSelectUpdateNow.Enabled = False
            zalnoriaTrkFbsSelectIndex.Enabled = False
            btnFbsToggleEnd.Enabled = True
            btnFbsToggleNow.Enabled = True
        End If
    End Sub
    '=====================================================================
    Private Sub btnFbsToggleNow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFbsToggleNow.Click
        ' The buttons are switched before the device check, so they change even when dut is
        ' Nothing.
        btnFbsSelectUpdateNow.Enabled = False
        btnFbsToggleEnd.Enabled = True

        If Not IsNothing(dut) Then
            OpenBoard(Nothing)

            ' Each click sends one toggle to the next LUT. Repeated clicks step again without
            ' ending toggle mode.
            dut.WriteFastBeamSteeringModeGlobalToggleModeNextLut()

            ToolStripProgressBar.Maximum = 100
            ToolStripProgressBar.Value = 98
            If (Not RUNNING_MACRO) Then Me.Invoke(Sub() updateProgressBar())
            ToolStripSentLabel.ForeColor = Color.Black
            ToolStripSentLabel.Text = "FBS LUT Clock Toggled!"
            If tmrProgressBarClear.Enabled Then tmrProgressBarClear.Enabled = False
            tmrProgressBarClear.Enabled = True
            ' Marks that FBS was used, so entering the basic-control tab raises the out-of-sync
            ' prompt.
            If Not FBS_COMMAND_EXECUTED Then FBS_COMMAND_EXECUTED = True
        End If
    End Sub
    '=====================================================================
    Private Sub btnFbsToggleEnd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFbsToggleEnd.Click
        ' The selection controls are unlocked and the toggle buttons disabled whether or not a
        ' device was present to receive the end command.
        EndFbsToggleMode()

        btnFbsToggleNow.Enabled = False
        btnFbsToggleEnd.Enabled = False
        zalnoriaTrkFbsSelectIndex.Enabled = True
        btnFbsSelectUpdateNow.Enabled = True
    End Sub
    '=====================================================================
    Private Sub EndFbsToggleMode()
        If Not IsNothing(dut) Then
            OpenBoard(Nothing)

            ' The clear command is sent before TOGGLE_MODE_ACTIVE is lowered, and only when dut
            ' exists.
            dut.WriteFastBeamSteeringModeGlobalToggleModeClearCS()
            TOGGLE_MODE_ACTIVE = False
            ToolStripProgressBar.Maximum = 100
            ToolStripProgressBar.Value = 98
            If (Me.RUNNING_MACRO = False) Then Me.Invoke(Sub() Me.updateProgressBar())
            Me.ToolStripSentLabel.ForeColor = Color.Black
            Me.ToolStripSentLabel.Text = "FBS LUT Clock Ended!"
            If Me.tmrProgressBarClear.Enabled Then Me.tmrProgressBarClear.Enabled = False
            Me.tmrProgressBarClear.Enabled = True
            ' Ending toggle mode also counts as an FBS command for the out-of-sync prompt.
            If (Me.FBS_COMMAND_EXECUTED = False) Then Me.FBS_COMMAND_EXECUTED = True
            tmrAutoClose.Enabled = True
        End If
    End Sub
End Class
