' Handles the main form's menu, log and device-detection events: linking of synced controls,
' settings file load and save, register and bit-field logging, device auto-detection, and the
' fast-beam-steering table editor. Sync checkboxes rewrite the shared controlDictionaryToField and
' controlDictionarySyncControls maps, and keep CONTROL_CHANGED_VALUE set while they copy values
' between controls. Device reads and writes go through the dut object, with OpenBoard called
' before them. Auto-detection instead works through dut_generic, closing dut first and closing
' dut_generic again on every path. Register events from the device object feed logRegisterObj,
' while a settings load writes its field list into logBitFieldObj.
Imports System.ComponentModel
Imports System.IO
Imports F5xx8_DLL
Imports F5xx8_DLL.F5xx8_DLL

Partial Public Class Form1
  Inherits Form


  ''' <summary>
  ''' Runs when a sync checkbox toggles. It looks up the checkbox's ControlNameSyncList, disables
  ''' the children while checked, rewires the field lists, copies the main control's value to the
  ''' children, then resumes layout. Example: main M with field F0 and children C1 (F1) and C2 (F2).
  ''' Checking leaves M's list as [F0, F1, F2] and both child lists empty. Unchecking restores [F0],
  ''' [F1] and [F2].
  ''' </summary>
  Private Sub SyncCheckbox_CheckedChanged(sender As Object, e As EventArgs)

    ' Checkbox changes made while the form is starting up are ignored, so no sync is applied then.
    If (GUI_STARTING_UP) Then
      Return
    End If

    'Set flag so code won't make changes when sync'd boxes change
    CONTROL_CHANGED_VALUE = True
    Dim isChecked As Boolean = False
    Dim control_name As String
    ' The type checks are exact matches, so any other checkbox type returns here without syncing.
    If (sender.GetType() = CHECKBOX_TYPE) Then
      Dim cb As CheckBox = sender
      isChecked = cb.Checked
      control_name = cb.Name
    ElseIf (sender.GetType() = CHECKBOX_LABEL_TYPE) Then
      Dim cbl As checkBoxWithLabel = sender
      isChecked = cbl.Checked
      control_name = cbl.Name
    Else
      Return
    End If

    ' controlDictionarySyncPairs is keyed by the checkbox's name, not by the main control's name.
    If (controlDictionarySyncPairs.ContainsKey(control_name)) Then
      Dim syncPair As ControlNameSyncList = controlDictionarySyncPairs(control_name)
      ' Form layout stays suspended until every child is updated, and is resumed near the end with
      ' ResumeLayout(True).
      Me.SuspendLayout()
      Dim mainControl, mainControlFieldName As String
      mainControl = syncPair.MainControl.Key
      mainControlFieldName = syncPair.MainControl.Value


      ' Every child name in the sync list must exist on the form. Find searches nested containers,
      ' and the (0) index throws if nothing is found.
      For Each child In syncPair.ChildControls
        'Disable/enable all child controls
        Dim ctrl As Control = Controls.Find(child.Key, True)(0)
        ' This is an exact-type switch, so a child of any other type is neither disabled nor
        ' suspended. Children stay disabled while synced, which leaves only the main control
        ' editable.
        Select Case ctrl.GetType
          Case ZALNORIA_TRACKBAR_TYPE
            Dim trb As calneTia = ctrl
            trb.SuspendLayout()
            trb.Enabled = Not isChecked
          Case TRACKBAR_TYPE
            Dim trb As gTrackBar = ctrl
            trb.SuspendLayout()
            trb.Enabled = Not isChecked
          Case CHECKBOX_TYPE
            Dim cb As CheckBox = ctrl
            cb.SuspendLayout()
            cb.Enabled = Not isChecked
          Case INVERTED_CHECKBOX_TYPE
            Dim icb As InvertedCheckbox = ctrl
            icb.SuspendLayout()
            icb.Enabled = Not isChecked
          Case CHECKBOX_LABEL_TYPE
            Dim cbl As checkBoxWithLabel = ctrl
            cbl.SuspendLayout()
            cbl.Enabled = Not isChecked
          Case NUMERIC_UPDOWN_TYPE
            Dim nud As NumericUpDown = ctrl
            nud.SuspendLayout()
            nud.Enabled = Not isChecked
          Case COMBOBOX_TYPE
            Dim cbx As ComboBox = ctrl
            cbx.SuspendLayout()
            cbx.Enabled = Not isChecked
        End Select
      Next

      'Make changes if needed
      If (isChecked) Then
        'Control was checked, remove all unneeded register/field name pairs from dictionary
        controlDictionaryToField(mainControl).Clear()
        ' In this branch the main control must already have an entry. Its list is rebuilt,
        ' starting with its own field name.
        controlDictionaryToField(mainControl).Add(mainControlFieldName)

        Dim controlsSynced As New List(Of String)

        'Add all remaining control names to sync dictionary, copy only field names to field dictionary
        For Each child In syncPair.ChildControls
          ' Each child's own field list is emptied and its field is appended to the main control's
          ' list, so a synced child maps to no field of its own.
          controlsSynced.Add(child.Key)
          controlDictionaryToField(child.Key).Clear()
          controlDictionaryToField(mainControl).Add(child.Value)
        Next

        'Add main control & child controls to dictionaries
        controlDictionarySyncControls(syncPair.MainControl.Key) = controlsSynced

        'Sync settings
        Try
          'Get values. Sync all but the main control
          Dim c As Control = Controls.Find(mainControl, True)(0)
          ' There is one holder per kind of value. Only the holder matching the main control's
          ' type is filled; the others keep 0 or False.
          Dim syncValueInt As Integer = 0
          Dim syncValueChk As Boolean = False
          Dim syncValueDec As Decimal = 0
          Dim syncValueCbx As Integer = 0
          Select Case c.GetType
            Case ZALNORIA_TRACKBAR_TYPE
              syncValueInt = CType(c, calneTia).Value
            Case TRACKBAR_TYPE
              syncValueInt = CType(c, gTrackBar).Value
            Case CHECKBOX_TYPE
              syncValueChk = CType(c, CheckBox).Checked
            Case INVERTED_CHECKBOX_TYPE
              syncValueChk = CType(c, InvertedCheckbox).Checked
            Case CHECKBOX_LABEL_TYPE
              syncValueChk = CType(c, checkBoxWithLabel).Checked
            Case NUMERIC_UPDOWN_TYPE
              syncValueDec = CType(c, NumericUpDown).Value
            Case COMBOBOX_TYPE
              syncValueCbx = CType(c, ComboBox).SelectedIndex
          End Select


          ' Each child receives only the holder for its own type. Example: a ComboBox child of a
          ' NumericUpDown main control gets index 0 rather than the main control's number.
          For Each child In syncPair.ChildControls
            Dim cc As Control = Controls.Find(child.Key, True)(0)
            Select Case cc.GetType
              Case ZALNORIA_TRACKBAR_TYPE
                Dim trb As calneTia = CType(cc, calneTia)
                If (trb.Value <> syncValueInt) Then
                  trb.Value = syncValueInt
                End If
              Case TRACKBAR_TYPE
                Dim trb As gTrackBar = CType(cc, gTrackBar)
                If (trb.Value <> syncValueInt) Then
                  trb.Value = syncValueInt
                End If
              Case CHECKBOX_TYPE
                Dim cb As CheckBox = CType(cc, CheckBox)
                If (cb.Checked <> syncValueChk) Then
                  cb.Checked = syncValueChk
                End If
              Case INVERTED_CHECKBOX_TYPE
                Dim icb As InvertedCheckbox = CType(cc, InvertedCheckbox)
                If (icb.Checked <> syncValueChk) Then
                  icb.Checked = syncValueChk
                End If
              Case CHECKBOX_LABEL_TYPE
                Dim cbl As checkBoxWithLabel = CType(cc, checkBoxWithLabel)
                If (cbl.Checked <> syncValueChk) Then
                  cbl.Checked = syncValueChk
                End If
              Case NUMERIC_UPDOWN_TYPE
                Dim nud As NumericUpDown = CType(cc, NumericUpDown)
                If (nud.Value <> syncValueDec) Then
                  nud.Value = syncValueDec
                End If
              Case COMBOBOX_TYPE
                Dim cbx As ComboBox = CType(cc, ComboBox)
                If (cbx.SelectedIndex <> syncValueCbx) Then
                  cbx.SelectedIndex = syncValueCbx
                End If
            End Select
          Next
          ' Called once, with the main control, after all children hold its value.
          ' CONTROL_CHANGED_VALUE is still True at this point.
          control_ValueChanged(c, New EventArgs)
        Catch ex As Exception
          ' Shows the message of any error from the lookups or value assignments. The flag is
          ' cleared here and cleared again after layout resumes.
          Using New CenteredMessageBox(Me)
            MessageBox.Show(ex.Message)
          End Using
          CONTROL_CHANGED_VALUE = False
        End Try
      Else
        'Control was unchecked, remove all unneeded register/field name pairs from dictionary
        If (controlDictionarySyncControls.ContainsKey(mainControl)) Then
          controlDictionarySyncControls.Remove(mainControl)
        End If
        If (controlDictionaryToField.ContainsKey(mainControl)) Then
          controlDictionaryToField(mainControl).Clear()
        Else
          controlDictionaryToField(mainControl) = New List(Of String)
        End If
        controlDictionaryToField(mainControl).Add(mainControlFieldName)


        ' Each child's list must already exist. It gets back its own single field name.
        For Each child In syncPair.ChildControls
          'Reset child control's field name/registers mapping
          controlDictionaryToField(child.Key).Clear()
          controlDictionaryToField(child.Key).Add(child.Value)
        Next
      End If

      ' Resumes only the controls suspended above, using the same exact-type switch.
      For Each child In syncPair.ChildControls
        'Resume layout of all child controls
        Dim ctrl As Control = Controls.Find(child.Key, True)(0)
        Select Case ctrl.GetType
          Case ZALNORIA_TRACKBAR_TYPE
            Dim trb As calneTia = ctrl
            trb.ResumeLayout()
          Case TRACKBAR_TYPE
            Dim trb As gTrackBar = ctrl
            trb.ResumeLayout()
          Case CHECKBOX_TYPE
            Dim cb As CheckBox = ctrl
            cb.ResumeLayout()
          Case INVERTED_CHECKBOX_TYPE
            Dim icb As InvertedCheckbox = ctrl
            icb.ResumeLayout()
          Case CHECKBOX_LABEL_TYPE
            Dim cbl As checkBoxWithLabel = ctrl
            cbl.ResumeLayout()
          Case NUMERIC_UPDOWN_TYPE
            Dim nud As NumericUpDown = ctrl
            nud.ResumeLayout()
          Case COMBOBOX_TYPE
            Dim cbx As ComboBox = ctrl
            cbx.ResumeLayout()
        End Select
      Next

      ' True performs the layout that was deferred while enable states and values changed.
      Me.ResumeLayout(True)

      ' Cleared last, so every handler fired during the rewiring saw the flag set.
      CONTROL_CHANGED_VALUE = False

    End If

  End Sub

  ''' <summary>
  ''' Checked is read as the requested state. Turning it on first requires a passing SPI write/read
  ''' test; on failure the check is removed and READBACK_EVERY_WRITE keeps its old value. Turning it
  ''' off skips the test. With no dut, nothing is changed.
  ''' </summary>
  Private Sub VerifyEveryWriteToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles VerifyEveryWriteToolStripMenuItem.Click
    If (Not IsNothing(dut)) Then
      If (VerifyEveryWriteToolStripMenuItem.Checked) Then
        'Make sure we can communicate with device reliably before allowing the every write verify option to be enabled
        OpenBoard()
        If Not dut.SpiWriteReadTest() Then
          Using New CenteredMessageBox(Me)
            MessageBox.Show("Unable to communicate reliably with the device." & vbCrLf &
              "Please make sure the USB Interface board and power supplies are connected and enabled.",
              "Device Communication Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
          End Using
          VerifyEveryWriteToolStripMenuItem.Checked = False
          Return
        End If
      End If
      dut.READBACK_EVERY_WRITE = VerifyEveryWriteToolStripMenuItem.Checked
    End If
  End Sub

  Private Sub btnClearLog_Click(sender As Object, e As EventArgs) Handles btnClearFieldLog.Click
    logBitFieldObj.ClearLogDisplay()

  End Sub

  ''' <summary>
  ''' Errors from SaveLogFile are shown in a message box instead of escaping the click handler.
  ''' </summary>
  Private Sub btnSaveLog_Click(sender As Object, e As EventArgs) Handles btnSaveFieldLog.Click
    Try
      logBitFieldObj.SaveLogFile()
    Catch ex As Exception
      Using New CenteredMessageBox(Me)
        MessageBox.Show("Exception in saving log file to disk." & vbCrLf &
                        ex.Message, "Unable to save log file", MessageBoxButtons.OK, MessageBoxIcon.Error)
      End Using
    End Try
  End Sub

  ''' <summary>
  ''' Logs each register write reported by the device object, with the sender's chip address.
  ''' Address and value go through CUShort, which throws OverflowException above 65535. DoEvents
  ''' lets the log redraw between accesses during long sequences.
  ''' </summary>
  Private Sub dutClass_registerWritten(ByVal sender As F5xx8_DLL.F5xx8, ByVal registerAddress As UInteger, ByVal registerValue As UInteger)
    logRegisterObj.AddAddressedLogEntry(logWindow.readWriteEnum.WRITE, CInt(sender.ChipAddress), CUShort(registerAddress), CUShort(registerValue))
    Application.DoEvents()
  End Sub

  ''' <summary>
  ''' Read counterpart of the write logger, with the same conversions and redraw.
  ''' </summary>
  Private Sub dutClass_registerRead(ByVal sender As F5xx8_DLL.F5xx8, ByVal registerAddress As UInteger, ByVal registerValue As UInteger)
    logRegisterObj.AddAddressedLogEntry(logWindow.readWriteEnum.READ, CInt(sender.ChipAddress), CUShort(registerAddress), CUShort(registerValue))
    Application.DoEvents()
  End Sub
  ''' <summary>
  ''' Error entries carry only the address, written in hex with at least two digits: 26 becomes 0x1A
  ''' and 291 becomes 0x123.
  ''' </summary>
  Private Sub dutClass_registerWriteError(ByVal sender As F5xx8_DLL.F5xx8, ByVal registerAddress As UInteger)
    logRegisterObj.AddAddressedLogEntry(logWindow.readWriteEnum.WRITE_ERROR, CInt(sender.ChipAddress), String.Format("0x{0:X2}", registerAddress))
    Application.DoEvents()
  End Sub
  Private Sub dutClass_registerReadError(ByVal sender As F5xx8_DLL.F5xx8, ByVal registerAddress As UInteger)
    logRegisterObj.AddAddressedLogEntry(logWindow.readWriteEnum.READ_ERROR, CInt(sender.ChipAddress), String.Format("0x{0:X2}", registerAddress))
    Application.DoEvents()
  End Sub

  ''' <summary>
  ''' Application.Exit raises FormClosing with a reason other than UserClosing, so the form's
  ''' closing prompt is not shown a second time.
  ''' </summary>
  Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem.Click
    Using New CenteredMessageBox(Me)
      Dim result As DialogResult = MessageBox.Show("Are you sure you want to exit?", "Exit Confirmation", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
      If (result = DialogResult.Yes) Then
        Application.Exit()
      End If
    End Using
  End Sub

  ''' <summary>
  ''' Only a close started by the user asks for confirmation. Other close reasons, including
  ''' Application.Exit, close without a prompt.
  ''' </summary>
  Private Sub Form1_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
    If (e.CloseReason = CloseReason.UserClosing) Then
      Using New CenteredMessageBox(Me)
        Dim result As DialogResult = MessageBox.Show("Are you sure you want to exit?", "Exit Confirmation", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        ' Yes also clears a cancel left by a failed validation, so the window closes.
        e.Cancel = (result = DialogResult.No)
      End Using
    End If
  End Sub

  ''' <summary>
  ''' The version line comes from the assembly's product version.
  ''' </summary>
  Private Sub AboutToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AboutToolStripMenuItem.Click
    Dim msg As String = "Tx/Rx Beamforming Evaluation Software Evaluation Software" & vbCrLf &
        "Version " & Application.ProductVersion & vbCrLf &
        "Copyright © 2020-2022 Elmerex Electronics America, Inc." & vbCrLf &
        "All rights reserved." & vbCrLf & vbCrLf &
        "http://www.elmerex.example"
    Dim cptn As String = "Tx/Rx Beamforming Evaluation Software Evaluation Software"
    Using New CenteredMessageBox(Me)
      MessageBox.Show(msg, cptn)
    End Using
  End Sub

  Private Sub InstallIODriversToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles InstallIODriversToolStripMenuItem.Click
    ' Using disposes the modal dialog once it closes.
    Using ftdiDriverDialog As New frmFtdiDriverHelp
      ftdiDriverDialog.ShowDialog()
    End Using
  End Sub

  ''' <summary>
  ''' Shared by the status-bar link and the logo. Any failure to launch the link is ignored.
  ''' </summary>
  Private Sub pbCompanyLogo_Click(sender As Object, e As EventArgs) Handles toolStrLblWebLink.Click, pbCompanyLogo.Click
    Try
      Process.Start(COMPANY_URL)
    Catch ex As Exception
    End Try
  End Sub

  Private Sub EVBConnectionsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EVBConnectionsToolStripMenuItem.Click
    Dim f65xxConnectionDialog As New f65xxConnectionHelp
    f65xxConnectionDialog.ShowDialog()
  End Sub


  Private Sub btnClearRegisterLog_Click(sender As Object, e As EventArgs) Handles btnClearRegisterLog.Click
    logRegisterObj.ClearLogDisplay()
  End Sub

  ''' <summary>
  ''' Same error reporting as the bit-field log save, applied to the register log.
  ''' </summary>
  Private Sub btnSaveRegisterLog_Click(sender As Object, e As EventArgs) Handles btnSaveRegisterLog.Click
    Try
      logRegisterObj.SaveLogFile()
    Catch ex As Exception
      Using New CenteredMessageBox(Me)
        MessageBox.Show("Exception in saving log file to disk." & vbCrLf &
                        ex.Message, "Unable to save log file", MessageBoxButtons.OK, MessageBoxIcon.Error)
      End Using
    End Try
  End Sub


  ''' <summary>
  ''' Loads an XML settings file into dut, programs the device, logs each written field, then
  ''' refreshes the controls from dut. Sync links are cleared first. A partial load reverts to
  ''' defaults, and an exception shows its message. Both of those paths leave without the success
  ''' message.
  ''' </summary>
  Private Sub OpenSettingsFileMenuItem_Click(sender As Object, e As EventArgs) Handles OpenSettingsFileMenuItem.Click
    If Not IsNothing(dut) Then

      Dim fileLoadDialog = New OpenFileDialog()
      fileLoadDialog.CheckFileExists = True
      fileLoadDialog.AddExtension = True
      fileLoadDialog.CheckPathExists = True
      fileLoadDialog.Filter = "XML Files (*.xml)|*.xml"
      fileLoadDialog.DefaultExt = ".xml"
      fileLoadDialog.SupportMultiDottedExtensions = True
      fileLoadDialog.ValidateNames = True
      fileLoadDialog.Title = "Select the device settings file to load:"
      ' Starts in the folder of the last settings file opened or saved. The folder is updated as
      ' soon as a file is picked, even if the load below fails.
      fileLoadDialog.InitialDirectory = deviceSettingOpenPath
      If fileLoadDialog.ShowDialog() <> DialogResult.Cancel Then
        Dim selectedPath As String = fileLoadDialog.FileName
        deviceSettingOpenPath = Path.GetDirectoryName(selectedPath)
        Try
          ClearAllSyncControls()
          ' False means the file loaded only partly. The form then clears sync links again,
          ' programs the defaults and exits.
          If Not dut.LoadSettingsFile(fileLoadDialog.FileName) Then
            Using New CenteredMessageBox(Me)
              MessageBox.Show("The settings file did not load completely." & vbCrLf &
                              "Please verify the settings file has not been manually editied then try loading the file again." & vbCrLf &
                              "The software will now reload the default values.", "File Load Error",
                              MessageBoxButtons.OK, MessageBoxIcon.Error)
              Me.SuspendLayout()
              ClearAllSyncControls()
              programDeviceDefaults()
              Me.ResumeLayout()
              Exit Sub
            End Using
          End If
          dut.ProgramDevice()
          ' The chip address comes from the selected combo box item.
          logBitFieldObj.AddAddressedLogEntry(Convert.ToInt32(cbChipAddress.Items(cbChipAddress.SelectedIndex)), "Programming device from settings file")
          OpenBoard()
          ' ProgramDevice returns field name/value pairs. Names starting with REGISTER, pvt_ or
          ' RSV_ are left out of the bit-field log.
          Dim regList As List(Of KeyValuePair(Of String, UShort)) = dut.ProgramDevice
          For Each kvp As KeyValuePair(Of String, UShort) In regList
            If Not kvp.Key.StartsWith("REGISTER") Then
              If Not kvp.Key.StartsWith("pvt_") AndAlso Not kvp.Key.StartsWith("RSV_") Then
                logBitFieldObj.AddAddressedLogEntry(logWindow.readWriteEnum.WRITE, Convert.ToInt32(cbChipAddress.Items(cbChipAddress.SelectedIndex)), kvp.Key, kvp.Value)
              End If
            End If
          Next
          ' The controls are updated from dut's values last, after the log entries are written.
          setControlsWithClassValues()
        Catch ex As Exception
          Using New CenteredMessageBox(Me)
            MessageBox.Show("There was a problem loading the selected settings file." & vbCrLf _
                            & ex.Message & vbCrLf &
                            "Please verify the settings file is present and has not been manually editied then try loading the file again.",
                            "File Open Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
          End Using
          Exit Sub
        End Try

        Using New CenteredMessageBox(Me)
          MessageBox.Show("Settings file loaded successfully.",
                          "DUT Settings File Load Completed",
                          MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Using

      End If
    End If
  End Sub

  ''' <summary>
  ''' Saves dut's settings as XML and shares the remembered folder with the load dialog.
  ''' </summary>
  Private Sub SaveSettingsFileMenuItem_Click(sender As Object, e As EventArgs) Handles SaveSettingsFileMenuItem.Click
    If Not IsNothing(dut) Then
      Dim fileSaveDialog = New SaveFileDialog()
      ' A new file name must be accepted, so the file's existence is not checked.
      fileSaveDialog.CheckFileExists = False
      fileSaveDialog.AddExtension = True
      fileSaveDialog.CheckPathExists = True
      fileSaveDialog.Filter = "XML Files (*.xml)|*.xml"
      fileSaveDialog.DefaultExt = ".xml"
      fileSaveDialog.SupportMultiDottedExtensions = True
      fileSaveDialog.ValidateNames = True
      fileSaveDialog.Title = "Select the path and enter a filename for the device settings file to save:"
      fileSaveDialog.InitialDirectory = deviceSettingOpenPath
      If fileSaveDialog.ShowDialog() <> DialogResult.Cancel Then
        Dim selectedPath As String = fileSaveDialog.FileName
        deviceSettingOpenPath = Path.GetDirectoryName(selectedPath)
        Try
          dut.SaveSettingsFile(fileSaveDialog.FileName)
        Catch ex As Exception
          Using New CenteredMessageBox(Me)
            MessageBox.Show("There was a problem saving the settings file." & vbCrLf _
                            & ex.Message & vbCrLf &
                            "Please verify the path you have selected has write privledges and try saving the file again.",
                            "File Save Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
          End Using
          Exit Sub
        End Try
        Using New CenteredMessageBox(Me)
          MessageBox.Show("Settings file saved successfully.",
                          "Setings File Save Completed",
                          MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Using
      End If
    End If
  End Sub

  ''' <summary>
  ''' Probes the board through dut_generic, refills the chip-address list from the addresses found,
  ''' and selects the detected device type by name.
  ''' </summary>
  Private Sub btnAutoDetectDevice_Click(sender As Object, e As EventArgs) Handles btnAutoDetectDevice.Click
    ' The button stays disabled during detection; the Catch handles all errors, so it is always
    ' re-enabled at the end.
    btnAutoDetectDevice.Enabled = False

    'Disable the sync on SPI address change menu item
    If SyncDutOnSpiAddrChangeMenuItem.Checked Then
      SyncDutOnSpiAddrChangeMenuItem.Checked = False
    End If

    Try
      'Close the dut control if it is open
      If dut.IsOpen Then
        dut.Close()
      End If

      'Open the board using the generic device control
      Dim dutTest As F5xx8_DLL.F5xx8 = dut_generic
      OpenBoard(dutTest) 'Will open the USB board only on missing response

      ' Starts empty. The addresses used below are read from this array after AutoDetectDevice
      ' returns.
      Dim deviceValidAddresses() As Byte = {}
      Dim deviceType As DEVICE
      deviceType = dut_generic.AutoDetectDevice(deviceValidAddresses)
      If dut_generic.IsOpen Then
        dut_generic.Close()
      End If

      ' UNKNOWN restores the full 0 to 15 address list with address 0 selected.
      If deviceType = DEVICE.UNKNOWN Then
        'If the function returned an unknown device, then print a message and return
        Using New CenteredMessageBox(Me)
          MessageBox.Show("Unable to determine the type of device on the evaluation board." & vbCrLf &
                          "Please make sure the device is powered on, the hardware serial address matches the GUI setting," & vbCrLf &
                          "and all cables are connected properly.", "Error identifying device type", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Using
        Me.cbChipAddress.Items.Clear()
        For addr As Byte = 0 To 15
          Me.cbChipAddress.Items.Add(addr)
        Next
        Me.cbChipAddress.SelectedIndex = 0
      Else
        'Load the address back into the combo box if the response includes the proper chip address
        If deviceValidAddresses.Length = 1 Then
          Me.cbChipAddress.Items.Clear()
          For addr As Byte = 0 To 15
            Me.cbChipAddress.Items.Add(addr)
          Next
          Me.cbChipAddress.SelectedIndex = deviceValidAddresses(0)
        Else
          Me.cbChipAddress.Items.Clear()
          For Each addr As Byte In deviceValidAddresses
            Me.cbChipAddress.Items.Add(addr)
          Next
          Me.cbChipAddress.SelectedIndex = 0
        End If

        'If the function returned a valid device, then try to set it
        ' The device type is matched by its enum name against the combo box text; no match shows
        ' the same error as a failed detection.
        Dim idx As Integer = cbChipDeviceType.Items.IndexOf(deviceType.ToString)
        If (idx > -1) Then
          Me.cbChipDeviceType.SelectedIndex = idx
        Else
          Using New CenteredMessageBox(Me)
            MessageBox.Show("Unable to determine the type of device on the evaluation board." & vbCrLf &
                          "Please make sure the device is powered on, the hardware serial address matches the GUI setting," & vbCrLf &
                          "and all cables are connected properly.", "Error identifying device type", MessageBoxButtons.OK, MessageBoxIcon.Error)
          End Using
        End If
      End If
    Catch ex As Exception
      Using New CenteredMessageBox(Me)
        MessageBox.Show(ex.Message, "Error identifying device type", MessageBoxButtons.OK, MessageBoxIcon.Error)
      End Using
    Finally
      ' Runs after success or failure. A Close error here is ignored, so the code still reaches
      ' the line that re-enables the button.
      Try
        If dut_generic.IsOpen Then
          dut_generic.Close()
        End If
      Catch ex As Exception
      End Try

    End Try
    btnAutoDetectDevice.Enabled = True
  End Sub

  ''' <summary>
  ''' Allows only '-' (45), '.' (46), digits (48 to 57) and backspace (8). Any other key is marked
  ''' handled and never reaches the text box. The key filter does not check where a sign or point is
  ''' placed; Validating rejects text that does not parse.
  ''' </summary>
  Private Sub tbBasicAdcOffsetTemp_KeyPress(sender As Object, e As Windows.Forms.KeyPressEventArgs)
    Dim keyAscii As Integer = Strings.Asc(e.KeyChar)
    If Not (keyAscii > 44 And keyAscii < 47) And Not (keyAscii > 47 And keyAscii < 58) And (keyAscii <> 8) Then
      e.Handled = True
    End If
  End Sub

  ''' <summary>
  ''' Parses with Double.TryParse under the current culture, so text such as '-' or '1.2.3' fails.
  ''' On failure the text is selected, and e.Cancel keeps focus in the box.
  ''' </summary>
  Private Sub tbBasicAdcOffsetTemp_Validating(sender As Object, e As CancelEventArgs)
    Dim obj = CType(sender, TextBox)
    Dim parsedValue As Double = 0
    Dim isValid As Boolean = Double.TryParse(obj.Text, parsedValue)
    If (Not isValid) Then
      Using New CenteredMessageBox(Me)
        obj.SelectAll()
        MessageBox.Show("Please check the data entered. It is not in the correct format.",
                        "Invalid data",
                        MessageBoxButtons.OK, MessageBoxIcon.Error)
        e.Cancel = True
      End Using
    End If

  End Sub

  Private Sub ProgramFbsLutToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ProgramFbsLutToolStripMenuItem.Click
    ' The table is written only to an open board, which the idle timer may have closed.
    OpenBoard(Nothing)
    writeFastBeamSteeringLut()

  End Sub

  ''' <summary>
  ''' Changing the LUT index reloads all eight edit boxes.
  ''' </summary>
  Private Sub nudFbsEditIdx_ValueChanged(sender As Object, e As EventArgs) Handles nudFbsEditIdx.ValueChanged
    updateFbsEditTable()
  End Sub
  ''' <summary>
  ''' Mirrors chkFbsEditEn into the editor's enabled states. It then reads the selected entry for
  ''' channels 0 to 3, or blanks the boxes when editing is off or dut or fbsLut is missing.
  ''' </summary>
  Private Sub updateFbsEditTable()
    'Synchronize enable to all other controls
    btnFbsEditProgramSend.Enabled = chkFbsEditEn.Checked
    btnFbsEditCancel.Enabled = chkFbsEditEn.Checked
    pnlFbsHorVertSelect.Enabled = chkFbsEditEn.Checked
    nudFbsEditIdx.Enabled = chkFbsEditEn.Checked
    txtFbsEditPhaseCh1.Enabled = chkFbsEditEn.Checked
    txtFbsEditPhaseCh2.Enabled = chkFbsEditEn.Checked
    txtFbsEditPhaseCh3.Enabled = chkFbsEditEn.Checked
    txtFbsEditPhaseCh4.Enabled = chkFbsEditEn.Checked
    txtFbsEditGainCh1.Enabled = chkFbsEditEn.Checked
    txtFbsEditGainCh2.Enabled = chkFbsEditEn.Checked
    txtFbsEditGainCh3.Enabled = chkFbsEditEn.Checked
    txtFbsEditGainCh4.Enabled = chkFbsEditEn.Checked

    If ((chkFbsEditEn.Checked = True) AndAlso (Not IsNothing(dut)) AndAlso (Not IsNothing(fbsLut))) Then
      OpenBoard()

      Dim selectedLut As LUT_SELECT
      ' The horizontal radio button picks the horizontal table; otherwise the vertical table is
      ' read.
      If ((rbFbsEditHorizontal.Checked) = True) Then
        selectedLut = LUT_SELECT.FAST_BEAM_STEERING_HORIZONTAL_LUT
      Else
        selectedLut = LUT_SELECT.FAST_BEAM_STEERING_VERTICAL_LUT
      End If

      Dim readData_ch1, readData_ch2, readData_ch3, readData_ch4 As LutEntry
      ' The same index is read once per channel, with ch1 to ch4 mapped to channel bytes 0 to 3.
      readData_ch1 = dut.ReadLocalLut_Struct(Convert.ToUInt32(nudFbsEditIdx.Value), CByte(0), selectedLut, CByte(255))
      readData_ch2 = dut.ReadLocalLut_Struct(Convert.ToUInt32(nudFbsEditIdx.Value), CByte(1), selectedLut, CByte(255))
      readData_ch3 = dut.ReadLocalLut_Struct(Convert.ToUInt32(nudFbsEditIdx.Value), CByte(2), selectedLut, CByte(255))
      readData_ch4 = dut.ReadLocalLut_Struct(Convert.ToUInt32(nudFbsEditIdx.Value), CByte(3), selectedLut, CByte(255))

      txtFbsEditPhaseCh1.Text = readData_ch1.phaseValue.ToString()
      txtFbsEditPhaseCh2.Text = readData_ch2.phaseValue.ToString()
      txtFbsEditPhaseCh3.Text = readData_ch3.phaseValue.ToString()
      txtFbsEditPhaseCh4.Text = readData_ch4.phaseValue.ToString()

      txtFbsEditGainCh1.Text = readData_ch1.gainValue.ToString()
      txtFbsEditGainCh2.Text = readData_ch2.gainValue.ToString()
      txtFbsEditGainCh3.Text = readData_ch3.gainValue.ToString()
      txtFbsEditGainCh4.Text = readData_ch4.gainValue.ToString()
    Else
      txtFbsEditPhaseCh1.Text = ""
      txtFbsEditPhaseCh2.Text = ""
      txtFbsEditPhaseCh3.Text = ""
      txtFbsEditPhaseCh4.Text = ""
      txtFbsEditGainCh1.Text = ""
      txtFbsEditGainCh2.Text = ""
      txtFbsEditGainCh3.Text = ""
      txtFbsEditGainCh4.Text = ""
    End If

  End Sub

  ''' <summary>
  ''' Applies the same key filter as the ADC offset box to all eight phase and gain boxes.
  ''' </summary>
  Private Sub txtFbsEdit_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtFbsEditPhaseCh1.KeyPress, txtFbsEditGainCh4.KeyPress, txtFbsEditGainCh3.KeyPress, txtFbsEditGainCh2.KeyPress, txtFbsEditGainCh1.KeyPress, txtFbsEditPhaseCh4.KeyPress, txtFbsEditPhaseCh3.KeyPress, txtFbsEditPhaseCh2.KeyPress
    Dim keyAscii As Integer = Strings.Asc(e.KeyChar)
    If Not (keyAscii > 44 And keyAscii < 47) And Not (keyAscii > 47 And keyAscii < 58) And (keyAscii <> 8) Then
      e.Handled = True
    End If
  End Sub
End Class
