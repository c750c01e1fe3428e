' Keeps groups of duplicate controls on the form showing one value, and moves values both ways
' between the form's controls and the properties of the dut object. controlDictionaryToField maps
' each control name to the property names it shows. setControlsWithClassValues and
' setControlsWithDeviceValues copy property values into controls. setClassValuesWithControlValues
' calls OpenBoard and then copies control values into properties. The two control-filling methods
' hold the shared SETTING_DEFAULT_VALUES flag True while they work, and all three step
' ToolStripProgressBar through updateProgressBar once per control unless a macro is running, then
' fill the bar and start tmrProgressBarClear.
Imports System.Windows.Forms.TableLayoutStyle
Imports F5xx8_DLL

Imports System.Reflection
Imports System.Runtime.InteropServices.Marshal
Imports F5xx8.logWindow.readWriteEnum

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Copies senderControl.Checked onto every CheckBox named in controlList. Each name must match
    ''' a control somewhere under the form, because Find searches nested containers and returns an
    ''' empty array on no match, and indexing that array throws. With updateOnlyChildControlValues
    ''' False the flag is left as the caller had it.
    ''' </summary>
    Private Sub updateDuplicateCheckboxes(ByRef senderControl As CheckBox, ByRef controlList As List(Of String), Optional ByRef updateOnlyChildControlValues As Boolean = True)

        If updateOnlyChildControlValues Then
            'This ensures control.checked events are not executed.
            SETTING_DEFAULT_VALUES = True
        End If
        ' Every layout is suspended before any value changes so the form does not lay out again
        ' after each assignment; the three loops must stay in this order.
        Me.SuspendLayout()
        senderControl.SuspendLayout()

        For Each controlName As String In controlList
            ' Find runs again in each of the three loops, so every name is searched for three
            ' times.
            CType(Me.Controls.Find(controlName, True)(0), CheckBox).SuspendLayout()
        Next
        For Each controlName As String In controlList
            CType(Me.Controls.Find(controlName, True)(0), CheckBox).Checked = senderControl.Checked
        Next
        For Each controlName As String In controlList
            ' ResumeLayout(False) leaves any pending layout unperformed, so the single
            ' Me.ResumeLayout(True) below lays out the form once for all the changes.
            CType(Me.Controls.Find(controlName, True)(0), CheckBox).ResumeLayout(False)
        Next
        senderControl.ResumeLayout(False)
        Me.ResumeLayout(True)
        ' Refresh invalidates the form and its children and repaints them at once, so the new
        ' values show before the method returns.
        Me.Refresh()

        ' The flag is set to False here, not back to an earlier value, so a caller that already
        ' had it True finds it cleared.
        If updateOnlyChildControlValues Then
            'This ensures control.checked events are not executed.
            SETTING_DEFAULT_VALUES = False
        End If

    End Sub

    ''' <summary>
    ''' Overload chosen at compile time when the sender's declared type is InvertedCheckbox; it
    ''' copies Checked unchanged and has the same body as updateDuplicateInvertedCheckboxes.
    ''' </summary>
    Private Sub updateDuplicateCheckboxes(ByRef senderControl As InvertedCheckbox, ByRef controlList As List(Of String), Optional ByRef updateOnlyChildControlValues As Boolean = True)

        If updateOnlyChildControlValues Then
            'This ensures control.checked events are not executed.
            SETTING_DEFAULT_VALUES = True
        End If
        Me.SuspendLayout()
        senderControl.SuspendLayout()

        For Each controlName As String In controlList
            CType(Me.Controls.Find(controlName, True)(0), InvertedCheckbox).SuspendLayout()
        Next
        For Each controlName As String In controlList
            CType(Me.Controls.Find(controlName, True)(0), InvertedCheckbox).Checked = senderControl.Checked
        Next
        For Each controlName As String In controlList
            CType(Me.Controls.Find(controlName, True)(0), InvertedCheckbox).ResumeLayout(False)
        Next
        senderControl.ResumeLayout(False)
        Me.ResumeLayout(True)
        Me.Refresh()

        If updateOnlyChildControlValues Then
            'This ensures control.checked events are not executed.
            SETTING_DEFAULT_VALUES = False
        End If

    End Sub

    ''' <summary>
    ''' Copies SelectedIndex, so duplicates are matched by position, not by item text. Each
    ''' duplicate needs at least as many items as the sender, because an index past its last item
    ''' throws ArgumentOutOfRangeException. A sender index of -1 clears the duplicates' selection.
    ''' </summary>
    Private Sub updateDuplicateComboBoxes(ByRef senderControl As ComboBox, ByRef controlList As List(Of String), Optional ByRef updateOnlyChildControlValues As Boolean = True)

        If updateOnlyChildControlValues Then
            'This ensures control.checked events are not executed.
            SETTING_DEFAULT_VALUES = True
        End If
        Me.SuspendLayout()
        senderControl.SuspendLayout()

        For Each controlName As String In controlList
            CType(Me.Controls.Find(controlName, True)(0), ComboBox).SuspendLayout()
        Next
        For Each controlName As String In controlList
            CType(Me.Controls.Find(controlName, True)(0), ComboBox).SelectedIndex = senderControl.SelectedIndex
        Next
        For Each controlName As String In controlList
            CType(Me.Controls.Find(controlName, True)(0), ComboBox).ResumeLayout(False)
        Next
        senderControl.ResumeLayout(False)
        Me.ResumeLayout(True)
        Me.Refresh()

        If updateOnlyChildControlValues Then
            'This ensures control.checked events are not executed.
            SETTING_DEFAULT_VALUES = False
        End If

    End Sub

    ''' <summary>
    ''' Overload taken when the sender is declared as checkBoxWithLabel. Every found control is cast
    ''' to that type, so a listed name that belongs to another kind of control throws
    ''' InvalidCastException in the first loop, before any value is set.
    ''' </summary>
    Private Sub updateDuplicateCheckboxes(ByRef senderControl As checkBoxWithLabel, ByRef controlList As List(Of String), Optional ByRef updateOnlyChildControlValues As Boolean = True)

        If updateOnlyChildControlValues Then
            'This ensures control.checked events are not executed.
            SETTING_DEFAULT_VALUES = True
        End If
        Me.SuspendLayout()
        senderControl.SuspendLayout()

        For Each controlName As String In controlList
            CType(Me.Controls.Find(controlName, True)(0), checkBoxWithLabel).SuspendLayout()
        Next
        For Each controlName As String In controlList
            CType(Me.Controls.Find(controlName, True)(0), checkBoxWithLabel).Checked = senderControl.Checked
        Next
        For Each controlName As String In controlList
            CType(Me.Controls.Find(controlName, True)(0), checkBoxWithLabel).ResumeLayout(False)
        Next
        senderControl.ResumeLayout(False)
        Me.ResumeLayout(True)
        Me.Refresh()

        If updateOnlyChildControlValues Then
            'This ensures control.checked events are not executed.
            SETTING_DEFAULT_VALUES = False
        End If

    End Sub

    ''' <summary>
    ''' Copies Value as a Decimal. A duplicate whose Minimum to Maximum range excludes it throws
    ''' ArgumentOutOfRangeException; for example, 150 into a duplicate with Maximum 100 throws.
    ''' Duplicates earlier in the list are then already set and later ones are unchanged.
    ''' </summary>
    Private Sub updateDuplicateNumericUpDowns(ByRef senderControl As NumericUpDown, ByRef controlList As List(Of String), Optional ByRef updateOnlyChildControlValues As Boolean = True)

        If updateOnlyChildControlValues Then
            'This ensures control.checked events are not executed.
            SETTING_DEFAULT_VALUES = True
        End If
        Me.SuspendLayout()
        senderControl.SuspendLayout()

        For Each controlName As String In controlList
            CType(Me.Controls.Find(controlName, True)(0), NumericUpDown).SuspendLayout()
        Next
        For Each controlName As String In controlList
            CType(Me.Controls.Find(controlName, True)(0), NumericUpDown).Value = senderControl.Value
        Next
        For Each controlName As String In controlList
            CType(Me.Controls.Find(controlName, True)(0), NumericUpDown).ResumeLayout(False)
        Next
        senderControl.ResumeLayout(False)
        Me.ResumeLayout(True)
        Me.Refresh()

        If updateOnlyChildControlValues Then
            'This ensures control.checked events are not executed.
            SETTING_DEFAULT_VALUES = False
        End If

    End Sub

    ''' <summary>
    ''' Same steps as the InvertedCheckbox overload of updateDuplicateCheckboxes, reached by its own
    ''' name instead of by overload resolution.
    ''' </summary>
    Private Sub updateDuplicateInvertedCheckboxes(ByRef senderControl As InvertedCheckbox, ByRef controlList As List(Of String), Optional ByRef updateOnlyChildControlValues As Boolean = True)

        If updateOnlyChildControlValues Then
            'This ensures control.checked events are not executed.
            SETTING_DEFAULT_VALUES = True
        End If
        Me.SuspendLayout()
        senderControl.SuspendLayout()

        For Each controlName As String In controlList
            CType(Me.Controls.Find(controlName, True)(0), InvertedCheckbox).SuspendLayout()
        Next
        For Each controlName As String In controlList
            CType(Me.Controls.Find(controlName, True)(0), InvertedCheckbox).Checked = senderControl.Checked
        Next
        For Each controlName As String In controlList
            CType(Me.Controls.Find(controlName, True)(0), InvertedCheckbox).ResumeLayout(False)
        Next
        senderControl.ResumeLayout(False)
        Me.ResumeLayout(True)
        Me.Refresh()

        If updateOnlyChildControlValues Then
            'This ensures control.checked events are not executed.
            SETTING_DEFAULT_VALUES = False
        End If

    End Sub

    ''' <summary>
    ''' Overload for gTrackBar senders; the overload below shares this name and is chosen when the
    ''' sender is declared as calneTia.
    ''' </summary>
    Private Sub updateDuplicateTrackbars(ByRef senderControl As gTrackBar, ByRef controlList As List(Of String), Optional ByRef updateOnlyChildControlValues As Boolean = True)

        If updateOnlyChildControlValues Then
            'This ensures control.checked events are not executed.
            SETTING_DEFAULT_VALUES = True
        End If
        Me.SuspendLayout()
        senderControl.SuspendLayout()

        For Each controlName As String In controlList
            CType(Me.Controls.Find(controlName, True)(0), gTrackBar).SuspendLayout()
        Next
        For Each controlName As String In controlList
            CType(Me.Controls.Find(controlName, True)(0), gTrackBar).Value = senderControl.Value
        Next
        For Each controlName As String In controlList
            CType(Me.Controls.Find(controlName, True)(0), gTrackBar).ResumeLayout(False)
        Next
        senderControl.ResumeLayout(False)
        Me.ResumeLayout(True)
        Me.Refresh()

        If updateOnlyChildControlValues Then
            SETTING_DEFAULT_VALUES = False
        End If

    End Sub

    ''' <summary>
    ''' Same steps, with every found control cast to calneTia.
    ''' </summary>
    Private Sub updateDuplicateTrackbars(ByRef senderControl As calneTia, ByRef controlList As List(Of String), Optional ByRef updateOnlyChildControlValues As Boolean = True)

        If updateOnlyChildControlValues Then
            'This ensures control.checked events are not executed.
            SETTING_DEFAULT_VALUES = True
        End If
        Me.SuspendLayout()
        senderControl.SuspendLayout()

        For Each controlName As String In controlList
            CType(Me.Controls.Find(controlName, True)(0), calneTia).SuspendLayout()
        Next
        For Each controlName As String In controlList
            CType(Me.Controls.Find(controlName, True)(0), calneTia).Value = senderControl.Value
        Next
        For Each controlName As String In controlList
            CType(Me.Controls.Find(controlName, True)(0), calneTia).ResumeLayout(False)
        Next
        senderControl.ResumeLayout(False)
        Me.ResumeLayout(True)
        Me.Refresh()

        If updateOnlyChildControlValues Then
            SETTING_DEFAULT_VALUES = False
        End If

    End Sub

    'SETS CONTROL VALUES WITH CLASS DEFINED VALUES!
    Private Sub setControlsWithClassValues()

        ' Reads through dut.GetClassVariableValue by property name rather than through reflection,
        ' and writes no log entries. The flag stays True for the whole run, including the four
        ' checkboxes set after the loop.
        SETTING_DEFAULT_VALUES = True
        Dim totalcontrols As Integer = controlDictionaryToField.Keys.Count
        '----------------------- PROGRESS BAR AND LABEL CONFIGURATION -----------------------
        ToolStripProgressBar.Value = 0
        ToolStripProgressBar.Minimum = 0
        ToolStripProgressBar.Step = 1
        ' Maximum allows one step per key. With 50 keys, Value is 49 before the last step; that
        ' call finds 49 + 2 above 50, raises Maximum to 51 and leaves Value at 50, which is also
        ' the value set after the loop.
        ToolStripProgressBar.Maximum = totalcontrols

        For Each controlName As String In controlDictionaryToField.Keys

            ' While a macro runs, the bar is not stepped per control. Invoke runs
            ' updateProgressBar on the form's thread and waits for it to finish.
            If RUNNING_MACRO = False Then
                Me.Invoke(New ActionHandler(Sub() updateProgressBar()))
            End If

            ' Any exception for a key ends that key's remaining properties without a message and
            ' moves on to the next key. Examples are no control with that name, a value its
            ' control rejects or a failed conversion.
            Try
                Dim ctrl As Control = Controls.Find(controlName, True)(0)
                ' When a key maps to several property names, each one overwrites the same control
                ' in turn, so the last name in the list decides what the control shows.
                For Each propertyName As String In controlDictionaryToField.Item(controlName)
                    ' The result is narrowed to UInt16. A value outside 0 to 65535 throws, and the
                    ' Catch below skips the control.
                    Dim Val16 As UInt16 = dut.GetClassVariableValue(propertyName)
                    ' Select Case compares exact runtime types, so a control of an unlisted type,
                    ' or of a class derived from a listed one, matches no case and keeps its
                    ' value.
                    Select Case ctrl.GetType
                        Case TRACKBAR_TYPE
                            CType(ctrl, gTrackBar).Value = Val16
                        Case ZALNORIA_TRACKBAR_TYPE
                            CType(ctrl, calneTia).Value = Val16
                        Case CHECKBOX_TYPE
                            ' Convert.ToBoolean gives True for any nonzero value, so 2 checks the
                            ' box just as 1 does.
                            CType(ctrl, CheckBox).Checked = Convert.ToBoolean(Val16)
                        Case CHECKBOX_LABEL_TYPE
                            CType(ctrl, checkBoxWithLabel).Checked = Convert.ToBoolean(Val16)
                        Case INVERTED_CHECKBOX_TYPE
                            CType(ctrl, InvertedCheckbox).Checked = Convert.ToBoolean(Val16)
                        Case COMBOBOX_TYPE
                            CType(ctrl, ComboBox).SelectedIndex = Val16
                        Case NUMERIC_UPDOWN_TYPE
                            CType(ctrl, NumericUpDown).Value = Val16
                    End Select
                Next
            Catch ex As Exception
            End Try
        Next

        ' These four checkboxes are set by fixed property names, outside the dictionary loop and
        ' outside any Try.
        chkLblTrxV.Checked = Convert.ToBoolean(dut.GetClassVariableValue("V_TRN"))
        chkLblTrxH.Checked = Convert.ToBoolean(dut.GetClassVariableValue("H_TRN"))
        chkLblTrxVlut.Checked = Convert.ToBoolean(dut.GetClassVariableValue("VLUT_TRN"))
        chkLblTrxHlut.Checked = Convert.ToBoolean(dut.GetClassVariableValue("HLUT_TRN"))

        SETTING_DEFAULT_VALUES = False
        ToolStripProgressBar.Value = totalcontrols
        ToolStripSentLabel.ForeColor = Color.Black
        tmrProgressBarClear.Enabled = True

    End Sub

    'SETS CONTROL VALUES WITH DEVICE VALUES!
    Private Sub setControlsWithDeviceValues()

        ' Reads each mapped property from dut through reflection, logs it as a READ entry for the
        ' selected chip address, and puts it into the control. Unlike the class-value version, the
        ' first failure ends the whole run.
        SETTING_DEFAULT_VALUES = True
        ' Four more than the key count, while the loop steps once per key. With 50 keys, the bar
        ' reaches 50 during the loop and jumps to 54 at the end, on both the normal exit and the
        ' error exit.
        Dim totalControls As Integer = controlDictionaryToField.Keys.Count + 4
        '----------------------- PROGRESS BAR AND LABEL CONFIGURATION -----------------------
        ToolStripProgressBar.Value = 0
        ToolStripProgressBar.Minimum = 0
        ToolStripProgressBar.Step = 1
        ToolStripProgressBar.Maximum = totalControls

        ToolStripSentLabel.Text = "Reading registers from DUT..."
        ToolStripSentLabel.ForeColor = Color.Black

        ' The status text is set first and the strip is painted through Invoke, so the reading
        ' message is on screen before reading starts.
        Me.Invoke(New ActionHandler(Sub() updateStatusBar()))
        ' A clear timer left running by an earlier run is stopped so it cannot tick during this
        ' read; both exits start it again.
        If tmrProgressBarClear.Enabled = True Then
            tmrProgressBarClear.Enabled = False
        End If

        For Each controlName As String In controlDictionaryToField.Keys

            If RUNNING_MACRO = False Then
                Me.Invoke(New ActionHandler(Sub() updateProgressBar()))
            End If

            ' Every key must name a control on the form, because this lookup sits outside the Try.
            Dim ctrl As Control = Controls.Find(controlName, True)(0)

            For Each propertyName As String In controlDictionaryToField.Item(controlName)

                'Determine if the property is a member of the class (since we are pulling the value from the class..
                Dim propInfo As PropertyInfo = DUT_TYPE.GetProperty(propertyName, BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)

                ' The lookup includes non-public instance properties. A name that the dut type
                ' does not declare is skipped with no log entry and no message.
                If IsNothing(propInfo) = False Then

                    Dim Val16 As UInt16 = 0

                    'Pull the value from the class.
                    Try
                        ' Reflection wraps anything the getter throws in a
                        ' TargetInvocationException, so the device's own message is in
                        ' InnerException, which is why the handler below prefers it. A value that
                        ' does not fit UInt16, or that its control refuses, also ends up in this Catch.
                        Val16 = propInfo.GetValue(dut)
                        ' The entry is logged before the control is set, so a value the control
                        ' refuses is logged as read and is then also reported as an error. The
                        ' address is the selected cbChipAddress item converted to Int32, so a chip
                        ' address must be selected.
                        logBitFieldObj.AddAddressedLogEntry(READ, Convert.ToInt32(cbChipAddress.Items(cbChipAddress.SelectedIndex)), propertyName, Val16)
                        'Put the value in the control.
                        Select Case ctrl.GetType
                            Case TRACKBAR_TYPE
                                CType(ctrl, gTrackBar).Value = Val16
                            Case ZALNORIA_TRACKBAR_TYPE
                                CType(ctrl, calneTia).Value = Val16
                            Case CHECKBOX_TYPE
                                CType(ctrl, CheckBox).Checked = Convert.ToBoolean(Val16)
                            Case CHECKBOX_LABEL_TYPE
                                CType(ctrl, checkBoxWithLabel).Checked = Convert.ToBoolean(Val16)
                            Case INVERTED_CHECKBOX_TYPE
                                CType(ctrl, InvertedCheckbox).Checked = Convert.ToBoolean(Val16)
                            Case COMBOBOX_TYPE
                                CType(ctrl, ComboBox).SelectedIndex = Val16
                            Case NUMERIC_UPDOWN_TYPE
                                CType(ctrl, NumericUpDown).Value = Val16
                        End Select
                    Catch ex As Exception
                        ' The error is logged and shown once, using the inner message when there
                        ' is one. Controls not yet reached and the four checkboxes then keep their
                        ' previous values.
                        If IsNothing(ex.InnerException) = False Then
                            logBitFieldObj.AddAddressedLogEntry(Convert.ToInt32(cbChipAddress.Items(cbChipAddress.SelectedIndex)), logBitFieldObj.RemoveTextUpToColon(ex.InnerException.Message))
                            Using New CenteredMessageBox(Me)
                                MessageBox.Show("Exception in reading hardware" & vbNewLine & ex.InnerException.Message)
                            End Using
                        Else
                            logBitFieldObj.AddAddressedLogEntry(Convert.ToInt32(cbChipAddress.Items(cbChipAddress.SelectedIndex)), logBitFieldObj.RemoveTextUpToColon(ex.Message))
                            Using New CenteredMessageBox(Me)
                                MessageBox.Show("Exception in reading hardware" & vbNewLine & ex.Message)
                            End Using
                        End If
                        ' This cleanup matches the normal end except for the status text, which
                        ' keeps the reading message instead of showing completion.
                        SETTING_DEFAULT_VALUES = False
                        ToolStripProgressBar.Value = totalControls
                        ToolStripSentLabel.ForeColor = Color.Black
                        tmrProgressBarClear.Enabled = True
                        Exit Sub
                    End Try

                End If
            Next
        Next

        ' These are read as direct members of dut, not through reflection, so they are not logged
        ' and a failure here is not caught.
        chkLblTrxV.Checked = Convert.ToBoolean(dut.V_TRN)
        chkLblTrxH.Checked = Convert.ToBoolean(dut.H_TRN)
        chkLblTrxVlut.Checked = Convert.ToBoolean(dut.VLUT_TRN)
        chkLblTrxHlut.Checked = Convert.ToBoolean(dut.HLUT_TRN)

        SETTING_DEFAULT_VALUES = False
        ToolStripProgressBar.Value = totalControls
        ToolStripSentLabel.Text = "Reading complete!"
        ToolStripSentLabel.ForeColor = Color.Black
        tmrProgressBarClear.Enabled = True

    End Sub

    ''' <summary>
    ''' Writes each control's value into the matching dut property through reflection, converted to
    ''' the property's declared type. The flag is cleared rather than raised, since this direction
    ''' only reads the controls.
    ''' </summary>
    Private Sub setClassValuesWithControlValues()

        SETTING_DEFAULT_VALUES = False
        FBS_COMMAND_EXECUTED = False

        ' OpenBoard runs before any property is written, and an exception from it is not caught
        ' here.
        OpenBoard()

        Dim totalControls As Integer = controlDictionaryToField.Keys.Count
        ToolStripProgressBar.Value = 0
        ToolStripProgressBar.Minimum = 0
        ToolStripProgressBar.Step = 1
        ToolStripProgressBar.Maximum = totalControls

        For Each controlName As String In controlDictionaryToField.Keys

            ' SKIP READONLYFIELDS.
            If controlDictionaryReadOnlyFields.ContainsKey(controlName) Then
                ' Read-only keys are skipped before the progress step. With 50 keys of which 5 are
                ' read-only, the bar reaches 45 in the loop and jumps to 50 at the end.
                Continue For
            End If

            If RUNNING_MACRO = False Then
                Me.Invoke(New ActionHandler(Sub() updateProgressBar()))
            End If

            Dim ctrl As Control = Controls.Find(controlName, True)(0)

            For Each propertyName As String In controlDictionaryToField.Item(controlName)

                ' Each control value is first widened to UInt64 and then narrowed to the
                ' property's type. Checkboxes give 1 or 0 through Convert.ToUInt32(Boolean), and a
                ' control of an unlisted type leaves 0.
                Dim valULng As UInt64 = 0

                Select Case ctrl.GetType
                    Case ZALNORIA_TRACKBAR_TYPE
                        valULng = Convert.ToUInt64(CType(ctrl, calneTia).Value)
                    Case TRACKBAR_TYPE
                        valULng = Convert.ToUInt64(CType(ctrl, gTrackBar).Value)
                    Case CHECKBOX_TYPE
                        valULng = Convert.ToUInt64(Convert.ToUInt32(CType(ctrl, CheckBox).Checked))
                    Case INVERTED_CHECKBOX_TYPE
                        valULng = Convert.ToUInt64(Convert.ToUInt32(CType(ctrl, InvertedCheckbox).Checked))
                    Case CHECKBOX_LABEL_TYPE
                        valULng = Convert.ToUInt64(Convert.ToUInt32(CType(ctrl, checkBoxWithLabel).Checked))
                    Case NUMERIC_UPDOWN_TYPE
                        ' Convert.ToUInt64 rounds a fractional Decimal to the nearest whole
                        ' number, with halves going to the even one: 2.5 becomes 2 and 3.5 becomes
                        ' 4.
                        valULng = Convert.ToUInt64(CType(ctrl, NumericUpDown).Value)
                    Case COMBOBOX_TYPE
                        valULng = Convert.ToUInt64(CType(ctrl, ComboBox).SelectedIndex)
                End Select

                ' The lookup comes after the control is read, and an unmatched name skips only
                ' that property.
                Dim propInfo As PropertyInfo = DUT_TYPE.GetProperty(propertyName, BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
                If IsNothing(propInfo) Then
                    Continue For
                End If
                Try
                    ' Each narrowing is checked, so a value too big for the property's type throws
                    ' OverflowException into the Catch, for example 300 for a Byte or 40000 for an
                    ' Int16. A property type with no case here is not written.
                    Select Case propInfo.PropertyType
                        Case BOOLEAN_TYPE
                            ' Any nonzero value becomes True.
                            propInfo.SetValue(dut, Convert.ToBoolean(valULng))
                        Case BYTE_TYPE
                            propInfo.SetValue(dut, Convert.ToByte(valULng))
                        Case USHORT_TYPE
                            propInfo.SetValue(dut, Convert.ToUInt16(valULng))
                        Case SHORT_TYPE
                            propInfo.SetValue(dut, Convert.ToInt16(valULng))
                        Case UINT16_TYPE
                            propInfo.SetValue(dut, Convert.ToUInt16(valULng))
                        Case INT16_TYPE
                            propInfo.SetValue(dut, Convert.ToInt16(valULng))
                        Case UINT32_TYPE
                            propInfo.SetValue(dut, Convert.ToUInt32(valULng))
                        Case INT32_TYPE
                            propInfo.SetValue(dut, Convert.ToInt32(valULng))
                        Case UINT64_TYPE
                            propInfo.SetValue(dut, valULng)
                        Case INT64_TYPE
                            propInfo.SetValue(dut, Convert.ToInt64(valULng))
                        Case INTEGER_TYPE
                            propInfo.SetValue(dut, CInt(valULng))
                        Case DOUBLE_TYPE
                            propInfo.SetValue(dut, Convert.ToDouble(valULng))
                        Case SINGLE_TYPE
                            propInfo.SetValue(dut, Convert.ToSingle(valULng))
                        Case DECIMAL_TYPE
                            propInfo.SetValue(dut, Convert.ToDecimal(valULng))
                    End Select
                Catch ex As Exception
                    If IsNothing(ex.InnerException) = False Then
                        logBitFieldObj.AddAddressedLogEntry(Convert.ToInt32(cbChipAddress.Items(cbChipAddress.SelectedIndex)), logBitFieldObj.RemoveTextUpToColon(ex.InnerException.Message))
                        Using New CenteredMessageBox(Me)
                            MessageBox.Show("Exception in writing hardware" & vbNewLine & ex.InnerException.Message)
                        End Using
                    Else
                        logBitFieldObj.AddAddressedLogEntry(Convert.ToInt32(cbChipAddress.Items(cbChipAddress.SelectedIndex)), logBitFieldObj.RemoveTextUpToColon(ex.Message))
                        Using New CenteredMessageBox(Me)
                            MessageBox.Show("Exception in writing hardware" & vbNewLine & ex.Message)
                        End Using
                    End If
                    ' Exit For leaves only this control's property loop, and the outer loop goes
                    ' on to the next control. A write failure therefore does not stop the run, and
                    ' each failing control shows its own message box.
                    Exit For
                End Try
            Next
        Next

        ' The bar is filled here even when read-only keys or failures left it short.
        ToolStripProgressBar.Value = totalControls
        ToolStripSentLabel.ForeColor = Color.Black
        tmrProgressBarClear.Enabled = True

    End Sub

    ''' <summary>
    ''' Gives the lambdas passed to Me.Invoke a concrete parameterless delegate type to convert to.
    ''' </summary>
    Private Delegate Sub ActionHandler()

    Public Sub updateStatusBar()
        ' Update paints any invalidated part of the strip at once instead of waiting for the next
        ' paint message.
        mainStatusStrip.Update()
    End Sub

    Public Sub updateProgressBar()
        ' Setting Value one past the target and then back down makes the bar show the new position
        ' at once, because the Windows progress bar animates increases but draws decreases
        ' immediately. Maximum is raised first when needed, because a Value above Maximum throws.
        Dim oldValue As Integer = ToolStripProgressBar.Value
        If oldValue + 2 > ToolStripProgressBar.Maximum Then
            ToolStripProgressBar.Maximum = oldValue + 2
        End If
        ToolStripProgressBar.Value = oldValue + 2
        ToolStripProgressBar.Value = oldValue + 1
    End Sub

    Public Sub updateTaskBar()
        ' Invalidate only marks the label for repainting on the next paint, unlike Update above.
        toolStrLblConnectionStatus.Invalidate()
    End Sub


    ''' <summary>
    ''' Leaving any grid cell reopens the board when dut exists and reports itself closed. Any
    ''' exception from OpenBoard is discarded, so moving between cells never raises an error.
    ''' </summary>
    Private Sub dgvDut_CellLeave(sender As Object, e As EventArgs) Handles dgvDut.CellLeave
        If IsNothing(dut) = False Then
            If dut.IsOpen = False Then
                Try
                    OpenBoard()
                Catch ex As Exception

                End Try
            End If
        End If
    End Sub

End Class
