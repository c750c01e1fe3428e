' Lets a hidden key chord reveal tab pages, and keeps the table of sync checkboxes that link one
' channel's control to its three sibling channels. A Ctrl+Alt+Shift chord moves a tab page out of
' the parking control hiddenTabControl and into a visible tab control. DefineSyncCheckboxControls
' picks which sync groups to build from the selected chip, and stores them in
' controlDictionarySyncPairs, keyed by sync checkbox name. It then wires each sync checkbox to
' SyncCheckbox_CheckedChanged. ClearAllSyncControls later unchecks the checkboxes named in that
' same dictionary, so it only reaches keys defined by an earlier call.
Imports System.Drawing.Drawing2D
Imports F5xx8_DLL

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Compares KeyCode and the full Modifiers value, so the chord works only with exactly Ctrl,
    ''' Alt and Shift held. A form-level KeyDown sees keys pressed while a child control has focus
    ''' only when KeyPreview is enabled.
    ''' </summary>
    Private Sub Form1_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        ' Show the advanced register tab
        If e.KeyCode = Keys.D And e.Modifiers = (Keys.Alt Or Keys.Control Or Keys.Shift) Then
            ' Guards against a second press of the chord adding the page again. A TabPage can have
            ' only one parent TabControl, so it is taken out of the hidden holder before it is
            ' added here.
            If Not tabMainForm.TabPages.Contains(tabAdvRegRw) Then
                hiddenTabControl.TabPages.Remove(tabAdvRegRw)
                hiddenTabControl.Refresh()
                ' Pumps pending window messages so the removal and repaint are processed before
                ' the page is re-parented.
                Application.DoEvents()
                ' Add appends the page to the end of the tab strip. It does not select it, so the
                ' user still has to click the tab.
                tabMainForm.TabPages.Add(tabAdvRegRw)
                Application.DoEvents()


                If tabMainForm.TabPages.Contains(tabAdvRegRw) Then
                    ' Item with a string looks the page up by its Name key. Show makes the page
                    ' visible but does not change SelectedTab.
                    tabMainForm.TabPages.Item("tabAdvRegRw").Show()
                End If
            End If
        End If

        ' Show the ADC tab
        If e.KeyCode = Keys.A And e.Modifiers = (Keys.Alt Or Keys.Control Or Keys.Shift) Then
            ' Same move as the advanced register tab, but the ADC page goes into the chip controls
            ' tab control rather than the main one.
            If Not tabControlChipControls.TabPages.Contains(tabPageAdc) Then
                hiddenTabControl.TabPages.Remove(tabPageAdc)
                hiddenTabControl.Refresh()
                Application.DoEvents()
                tabControlChipControls.TabPages.Add(tabPageAdc)
                Application.DoEvents()


                If tabControlChipControls.TabPages.Contains(tabPageAdc) Then
                    tabControlChipControls.TabPages.Item("tabPageAdc").Show()
                    ' Each page of the nested ADC tab control is looked up by its own Name and
                    ' shown, so its sub-pages become visible along with the parent page.
                    For Each tabInTabControlADC As TabPage In TabControlADC.TabPages
                        TabControlADC.TabPages.Item(tabInTabControlADC.Name).Show()
                    Next
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Unchecks every sync checkbox currently keyed in controlDictionarySyncPairs. Each change to
    ''' False raises CheckedChanged, so any handler wired by DefineSyncCheckboxControlsCommon runs
    ''' once per box that was checked.
    ''' </summary>
    Private Sub ClearAllSyncControls()
        For Each controlNameKey As String In controlDictionarySyncPairs.Keys
            ' Find with True searches all nested containers, including tab pages. In release
            ' builds the assert is gone, and a name with no match makes the (0) index on the next
            ' line throw.
            Debug.Assert(Me.Controls.Find(controlNameKey, True).Length = 1)
            Dim currentControl As Control = Me.Controls.Find(controlNameKey, True)(0)
            ' Matches the exact runtime type against the three type constants. A control of any
            ' other type, including a subclass, falls through unchanged.
            Select Case currentControl.GetType
                Case CHECKBOX_TYPE
                    Dim currentCheckbox As CheckBox = currentControl
                    If currentCheckbox.Checked Then
                        currentCheckbox.Checked = False
                    End If
                Case INVERTED_CHECKBOX_TYPE
                    Dim currentCheckbox As InvertedCheckbox = currentControl
                    If currentCheckbox.Checked Then
                        currentCheckbox.Checked = False
                    End If
                Case CHECKBOX_LABEL_TYPE
                    Dim currentCheckbox As checkBoxWithLabel = currentControl
                    If currentCheckbox.Checked Then
                        currentCheckbox.Checked = False
                    End If
            End Select
        Next
    End Sub
    ''' <summary>
    ''' Builds the sync groups for the chip shown in the device combo box. F6506_2P5 gets only the
    ''' common groups, while the four F5268/F5288 variants get the common groups plus the F5xx8
    ''' ones. Any other chip name defines nothing, which leaves the dictionary as it was.
    ''' </summary>
    Private Sub DefineSyncCheckboxControls()
        ' Pair up sync checkboxes with their control counterparts
        ' When changing one member of a pair, the other can be easily copied from the first
        Debug.Assert(cbChipDeviceType.SelectedIndex > -1)
        ' The assert disappears in release builds, so this check is what stops a missing selection
        ' from indexing Items with -1.
        If cbChipDeviceType.SelectedIndex > -1 Then
            ' The match uses the item's ToString text, so the combo entries must read exactly like
            ' the literals below, case included.
            Dim chipName As String = cbChipDeviceType.Items(cbChipDeviceType.SelectedIndex).ToString
            If String.Compare(chipName, "F6506_2P5") = 0 Then
                ' F6506_2P5 test chip
                DefineSyncCheckboxControlsCommon()
            ElseIf String.Compare(chipName, "F5268_2P5") = 0 Or
                String.Compare(chipName, "F5288_2P5") = 0 Or
                String.Compare(chipName, "F5268_3P3") = 0 Or
                String.Compare(chipName, "F5288_3P3") = 0 Then
                ' Common runs first, so a key that both methods assign ends up holding the F5xx8
                ' value.
                DefineSyncCheckboxControlsCommon()
                DefineSyncCheckboxControlsF5xx8()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Every entry is written through the Item setter, which adds a missing key or replaces an
    ''' existing one. That makes repeated calls overwrite groups instead of throwing on duplicate
    ''' keys. Each ControlNameSyncList takes channel 1's control and register name as its first
    ''' pair, then a list of the channel 2 to 4 pairs.
    ''' </summary>
    Private Sub DefineSyncCheckboxControlsCommon()
        ' NOTE only define the syncing for items that have a GUI element which is seen on the UI

        ' TXH_VGA_LUT_VALUE_1-4 sync
        If chkTxGainTableEnable.Checked Then
            ' With the gain table enabled, the same four H gain controls are tied to the LUT value
            ' registers. Otherwise they are tied to the gain control registers. The choice is
            ' fixed when this runs, so toggling chkTxGainTableEnable changes nothing until the
            ' method is called again.
            controlDictionarySyncPairs.Item("cbSyncTxHGain") = New ControlNameSyncList(New KeyValuePair(Of String, String)("zalnoriaTrkTxGainSetH1", "TXH_VGA_LUT_VALUE_1"), New List(Of KeyValuePair(Of String, String))() From {New KeyValuePair(Of String, String)("zalnoriaTrkTxGainSetH2", "TXH_VGA_LUT_VALUE_2"),
                                                                                                                                                                                    New KeyValuePair(Of String, String)("zalnoriaTrkTxGainSetH3", "TXH_VGA_LUT_VALUE_3"),
                                                                                                                                                                                    New KeyValuePair(Of String, String)("zalnoriaTrkTxGainSetH4", "TXH_VGA_LUT_VALUE_4")})
        Else
            controlDictionarySyncPairs.Item("cbSyncTxHGain") = New ControlNameSyncList(New KeyValuePair(Of String, String)("zalnoriaTrkTxGainSetH1", "TXH_GAIN_CTRL_1"), New List(Of KeyValuePair(Of String, String))() From {New KeyValuePair(Of String, String)("zalnoriaTrkTxGainSetH2", "TXH_GAIN_CTRL_2"),
                                                                                                                                                                                    New KeyValuePair(Of String, String)("zalnoriaTrkTxGainSetH3", "TXH_GAIN_CTRL_3"),
                                                                                                                                                                                    New KeyValuePair(Of String, String)("zalnoriaTrkTxGainSetH4", "TXH_GAIN_CTRL_4")})
        End If
        ' TXV_VGA_LUT_VALUE_1-4 sync
        If chkTxGainTableEnable.Checked Then
            ' Same register choice as the H gain group, applied to the four V gain controls.
            controlDictionarySyncPairs.Item("cbSyncTxVGain") = New ControlNameSyncList(New KeyValuePair(Of String, String)("zalnoriaTrkTxGainSetV1", "TXV_VGA_LUT_VALUE_1"), New List(Of KeyValuePair(Of String, String))() From {New KeyValuePair(Of String, String)("zalnoriaTrkTxGainSetV2", "TXV_VGA_LUT_VALUE_2"),
                                                                                                                                                                                    New KeyValuePair(Of String, String)("zalnoriaTrkTxGainSetV3", "TXV_VGA_LUT_VALUE_3"),
                                                                                                                                                                                    New KeyValuePair(Of String, String)("zalnoriaTrkTxGainSetV4", "TXV_VGA_LUT_VALUE_4")})
        Else
            controlDictionarySyncPairs.Item("cbSyncTxVGain") = New ControlNameSyncList(New KeyValuePair(Of String, String)("zalnoriaTrkTxGainSetV1", "TXV_GAIN_CTRL_1"), New List(Of KeyValuePair(Of String, String))() From {New KeyValuePair(Of String, String)("zalnoriaTrkTxGainSetV2", "TXV_GAIN_CTRL_2"),
                                                                                                                                                                                    New KeyValuePair(Of String, String)("zalnoriaTrkTxGainSetV3", "TXV_GAIN_CTRL_3"),
                                                                                                                                                                                    New KeyValuePair(Of String, String)("zalnoriaTrkTxGainSetV4", "TXV_GAIN_CTRL_4")})
        End If
        ' TXH_PHASE_CTRL_1-4 sync
        controlDictionarySyncPairs.Item("cbSyncTxHPhase") = New ControlNameSyncList(New KeyValuePair(Of String, String)("zalnoriaTrkTxPhaseSetH1", "TXH_PHASE_CTRL_1"), New List(Of KeyValuePair(Of String, String))() From {New KeyValuePair(Of String, String)("zalnoriaTrkTxPhaseSetH2", "TXH_PHASE_CTRL_2"),
                                                                                                                                                                                    New KeyValuePair(Of String, String)("zalnoriaTrkTxPhaseSetH3", "TXH_PHASE_CTRL_3"),
                                                                                                                                                                                    New KeyValuePair(Of String, String)("zalnoriaTrkTxPhaseSetH4", "TXH_PHASE_CTRL_4")})
        ' TXV_PHASE_CTRL_1-4 sync
        controlDictionarySyncPairs.Item("cbSyncTxVPhase") = New ControlNameSyncList(New KeyValuePair(Of String, String)("zalnoriaTrkTxPhaseSetV1", "TXV_PHASE_CTRL_1"), New List(Of KeyValuePair(Of String, String))() From {New KeyValuePair(Of String, String)("zalnoriaTrkTxPhaseSetV2", "TXV_PHASE_CTRL_2"),
                                                                                                                                                                                    New KeyValuePair(Of String, String)("zalnoriaTrkTxPhaseSetV3", "TXV_PHASE_CTRL_3"),
                                                                                                                                                                                    New KeyValuePair(Of String, String)("zalnoriaTrkTxPhaseSetV4", "TXV_PHASE_CTRL_4")})

        ' TXH_GAIN_MODE_1
        controlDictionarySyncPairs.Item("cbSyncTxHGainStep") = New ControlNameSyncList(New KeyValuePair(Of String, String)("chkLblTxGainModeH1", "TXH_GAIN_MODE_1"), New List(Of KeyValuePair(Of String, String))() From {New KeyValuePair(Of String, String)("chkLblTxGainModeH2", "TXH_GAIN_MODE_2"),
                                                                                                                                                                                    New KeyValuePair(Of String, String)("chkLblTxGainModeH3", "TXH_GAIN_MODE_3"),
                                                                                                                                                                                    New KeyValuePair(Of String, String)("chkLblTxGainModeH4", "TXH_GAIN_MODE_4")})
        ' TXV_GAIN_MODE_1
        controlDictionarySyncPairs.Item("cbSyncTxVGainStep") = New ControlNameSyncList(New KeyValuePair(Of String, String)("chkLblTxGainModeV1", "TXV_GAIN_MODE_1"), New List(Of KeyValuePair(Of String, String))() From {New KeyValuePair(Of String, String)("chkLblTxGainModeV2", "TXV_GAIN_MODE_2"),
                                                                                                                                                                                    New KeyValuePair(Of String, String)("chkLblTxGainModeV3", "TXV_GAIN_MODE_3"),
                                                                                                                                                                                    New KeyValuePair(Of String, String)("chkLblTxGainModeV4", "TXV_GAIN_MODE_4")})
        ' TXV_CH_BIAS_1
        controlDictionarySyncPairs.Item("cbSyncTxVBias") = New ControlNameSyncList(New KeyValuePair(Of String, String)("nudTxBiasV1", "TXV_CH_BIAS_1"), New List(Of KeyValuePair(Of String, String))() From {New KeyValuePair(Of String, String)("nudTxBiasV2", "TXV_CH_BIAS_2"),
                                                                                                                                                                        New KeyValuePair(Of String, String)("nudTxBiasV3", "TXV_CH_BIAS_3"),
                                                                                                                                                                        New KeyValuePair(Of String, String)("nudTxBiasV4", "TXV_CH_BIAS_4")})
        ' TXH_CH_BIAS_1
        controlDictionarySyncPairs.Item("cbSyncTxHBias") = New ControlNameSyncList(New KeyValuePair(Of String, String)("nudTxBiasH1", "TXH_CH_BIAS_1"), New List(Of KeyValuePair(Of String, String))() From {New KeyValuePair(Of String, String)("nudTxBiasH2", "TXH_CH_BIAS_2"),
                                                                                                                                                                        New KeyValuePair(Of String, String)("nudTxBiasH3", "TXH_CH_BIAS_3"),
                                                                                                                                                                        New KeyValuePair(Of String, String)("nudTxBiasH4", "TXH_CH_BIAS_4")})

        ' Wires every key present at this point. Groups added after this method returns are not
        ' covered by this loop.
        For Each controlNameKey As String In controlDictionarySyncPairs.Keys
            Debug.Assert(Me.Controls.Find(controlNameKey, True).Length = 1)
            Dim currentControl As Control = Me.Controls.Find(controlNameKey, True)(0)
            ' Only the three checkbox types get a handler. A sync control of any other type stays
            ' in the dictionary but gets no CheckedChanged wiring.
            Select Case currentControl.GetType
                Case CHECKBOX_TYPE
                    Dim currentCheckbox As CheckBox = currentControl
                    Try
                        ' RemoveHandler with a delegate that is not attached does nothing.
                        ' Removing before adding keeps exactly one subscription per checkbox, so
                        ' repeated calls (for example after a chip change) do not make
                        ' SyncCheckbox_CheckedChanged fire several times per click.
                        RemoveHandler currentCheckbox.CheckedChanged, AddressOf SyncCheckbox_CheckedChanged
                    Catch
                    End Try
                    AddHandler currentCheckbox.CheckedChanged, AddressOf SyncCheckbox_CheckedChanged
                Case INVERTED_CHECKBOX_TYPE
                    ' The cast is needed because CheckedChanged is reached through the concrete
                    ' checkbox type, not through Control.
                    Dim currentCheckbox As InvertedCheckbox = currentControl
                    Try
                        RemoveHandler currentCheckbox.CheckedChanged, AddressOf SyncCheckbox_CheckedChanged
                    Catch
                    End Try
                    AddHandler currentCheckbox.CheckedChanged, AddressOf SyncCheckbox_CheckedChanged
                Case CHECKBOX_LABEL_TYPE
                    ' Same remove-then-add pattern for the labelled checkbox type. Any exception
                    ' from the removal is caught and ignored, so the AddHandler after it still
                    ' runs.
                    Dim currentCheckbox As checkBoxWithLabel = currentControl
                    Try
                        RemoveHandler currentCheckbox.CheckedChanged, AddressOf SyncCheckbox_CheckedChanged
                    Catch ex As Exception

                    End Try
                    AddHandler currentCheckbox.CheckedChanged, AddressOf SyncCheckbox_CheckedChanged
            End Select
        Next
    End Sub
End Class
