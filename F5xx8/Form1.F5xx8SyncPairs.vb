' Builds the table that links each group-sync checkbox to the four per-channel controls it keeps
' in step, then wires each of those checkboxes to one shared sync handler. Each entry is keyed by
' the NameOf of a sync checkbox and holds a ControlNameSyncList: a lead pair (control name, name
' string) for channel 1 plus a list of three follower pairs for channels 2 to 4. For the TX and RX
' gain groups the paired strings depend on the gain-table enable checkboxes as they stand when
' this method runs, so those entries reflect that state only as of the last run. The closing loop
' resolves every key in controlDictionarySyncPairs to a live control and subscribes
' SyncCheckbox_CheckedChanged, removing it first so that repeated runs leave a single subscription
' per checkbox.
Imports System.Math
Imports System.Linq ' for the dictionary list necessary to initialize controls

Partial Public Class Form1
    Inherits Form

    ''' <summary>
    ''' keep these controls together for readability.
    ''' DefineSync controls must be called after form 
    ''' control declarations but before the form InitializeComponent()
    ''' also initialize the switch tables for h/v based on LUT status!!!
    ''' </summary>
    ''' <remarks> must be non-static sub for events on form to trigger</remarks>
    Private Sub DefineSyncCheckboxControlsF5xx8()
        ' TX H gain
        ' if the LUT is enabled then use the values from the struct otherwise
        ' use the manual values from the struct
        If chkTxGainTableEnable.Checked Then
            ' With chkTxGainTableEnable checked, cbSyncTxHGain maps lead zalnoriaTrkTxGainSetH1 to
            ' "TXH_VGA_LUT_VALUE_1", and followers H2, H3 and H4 to the _2, _3 and _4 names. The
            ' lead is channel 1, the follower list holds three pairs in channel order 2 to 4, and
            ' each string's numeric suffix matches the digit on its control.
            controlDictionarySyncPairs(NameOf(cbSyncTxHGain)) = New ControlNameSyncList(New KeyValuePair(Of String, String)(NameOf(zalnoriaTrkTxGainSetH1), "TXH_VGA_LUT_VALUE_1"), _
                                                                                New List(Of KeyValuePair(Of String, String))(New KeyValuePair(Of String, String)() _
                                                                                {New KeyValuePair(Of String, String)(NameOf(zalnoriaTrkTxGainSetH2), "TXH_VGA_LUT_VALUE_2"), _
                                                                                 New KeyValuePair(Of String, String)(NameOf(zalnoriaTrkTxGainSetH3), "TXH_VGA_LUT_VALUE_3"), _
                                                                                 New KeyValuePair(Of String, String)(NameOf(zalnoriaTrkTxGainSetH4), "TXH_VGA_LUT_VALUE_4")}))
        Else
            ' When unchecked, the same four controls stay under the same key, but their strings
            ' switch to the TXH_GAIN_CTRL_n names. For example, zalnoriaTrkTxGainSetH3 pairs with
            ' "TXH_GAIN_CTRL_3" instead of "TXH_VGA_LUT_VALUE_3". Only the string half of each
            ' pair depends on the table setting; the control half never does.
            controlDictionarySyncPairs(NameOf(cbSyncTxHGain)) = New ControlNameSyncList(New KeyValuePair(Of String, String)(NameOf(zalnoriaTrkTxGainSetH1), "TXH_GAIN_CTRL_1"), _
                                                                                New List(Of KeyValuePair(Of String, String))(New KeyValuePair(Of String, String)() _
                                                                                {New KeyValuePair(Of String, String)(NameOf(zalnoriaTrkTxGainSetH2), "TXH_GAIN_CTRL_2"), _
                                                                                 New KeyValuePair(Of String, String)(NameOf(zalnoriaTrkTxGainSetH3), "TXH_GAIN_CTRL_3"), _
                                                                                 New KeyValuePair(Of String, String)(NameOf(zalnoriaTrkTxGainSetH4), "TXH_GAIN_CTRL_4")}))
        End If

        ' TX V Gain
        If chkTxGainTableEnable.Checked Then
            ' TX V gain switches on the same chkTxGainTableEnable as TX H gain, so within one call
            ' both TX gain groups use the same kind of name: LUT names in this branch, for
            ' zalnoriaTrkTxGainSetV1 through V4.
            controlDictionarySyncPairs(NameOf(cbSyncTxVGain)) = New ControlNameSyncList(New KeyValuePair(Of String, String)(NameOf(zalnoriaTrkTxGainSetV1), "TXV_VGA_LUT_VALUE_1"), _
                                                                                New List(Of KeyValuePair(Of String, String))(New KeyValuePair(Of String, String)() _
                                                                                {New KeyValuePair(Of String, String)(NameOf(zalnoriaTrkTxGainSetV2), "TXV_VGA_LUT_VALUE_2"), _
                                                                                 New KeyValuePair(Of String, String)(NameOf(zalnoriaTrkTxGainSetV3), "TXV_VGA_LUT_VALUE_3"), _
                                                                                 New KeyValuePair(Of String, String)(NameOf(zalnoriaTrkTxGainSetV4), "TXV_VGA_LUT_VALUE_4")}))
        Else
            ' When the TX table checkbox is off, the V gain controls pair with the manual
            ' TXV_GAIN_CTRL_1 to _4 names, mirroring the H branch above.
            controlDictionarySyncPairs(NameOf(cbSyncTxVGain)) = New ControlNameSyncList(New KeyValuePair(Of String, String)(NameOf(zalnoriaTrkTxGainSetV1), "TXV_GAIN_CTRL_1"), _
                                                                               New List(Of KeyValuePair(Of String, String))(New KeyValuePair(Of String, String)() _
                                                                               {New KeyValuePair(Of String, String)(NameOf(zalnoriaTrkTxGainSetV2), "TXV_GAIN_CTRL_2"), _
                                                                                New KeyValuePair(Of String, String)(NameOf(zalnoriaTrkTxGainSetV3), "TXV_GAIN_CTRL_3"), _
                                                                                New KeyValuePair(Of String, String)(NameOf(zalnoriaTrkTxGainSetV4), "TXV_GAIN_CTRL_4")}))
        End If


            ' TX H Phase
            controlDictionarySyncPairs(NameOf(cbSyncTxHPhase)) = New ControlNameSyncList(New KeyValuePair(Of String, String)(NameOf(zalnoriaTrkTxPhaseSetH1), "TXH_PHASE_CTRL_1"), _
                                                                                New List(Of KeyValuePair(Of String, String))(New KeyValuePair(Of String, String)() _
                                                                                {New KeyValuePair(Of String, String)(NameOf(zalnoriaTrkTxPhaseSetH2), "TXH_PHASE_CTRL_2"), _
                                                                                 New KeyValuePair(Of String, String)(NameOf(zalnoriaTrkTxPhaseSetH3), "TXH_PHASE_CTRL_3"), _
                                                                                 New KeyValuePair(Of String, String)(NameOf(zalnoriaTrkTxPhaseSetH4), "TXH_PHASE_CTRL_4")}))
            ' TX V Phase
            controlDictionarySyncPairs(NameOf(cbSyncTxVPhase)) = New ControlNameSyncList(New KeyValuePair(Of String, String)(NameOf(zalnoriaTrkTxPhaseSetV1), "TXV_PHASE_CTRL_1"), _
                                                                               New List(Of KeyValuePair(Of String, String))(New KeyValuePair(Of String, String)() _
                                                                               {New KeyValuePair(Of String, String)(NameOf(zalnoriaTrkTxPhaseSetV2), "TXV_PHASE_CTRL_2"), _
                                                                                New KeyValuePair(Of String, String)(NameOf(zalnoriaTrkTxPhaseSetV3), "TXV_PHASE_CTRL_3"), _
                                                                                New KeyValuePair(Of String, String)(NameOf(zalnoriaTrkTxPhaseSetV4), "TXV_PHASE_CTRL_4")}))
        ' Tx H Gain Step
        controlDictionarySyncPairs(NameOf(cbSyncTxHGainStep)) = New ControlNameSyncList(New KeyValuePair(Of String, String)(NameOf(chkLblTxGainModeH1), "TXH_GAIN_MODE_1"), _
                                                                               New List(Of KeyValuePair(Of String, String))(New KeyValuePair(Of String, String)() _
                                                                               {New KeyValuePair(Of String, String)(NameOf(chkLblTxGainModeH2), "TXH_GAIN_MODE_2"), _
                                                                                New KeyValuePair(Of String, String)(NameOf(chkLblTxGainModeH3), "TXH_GAIN_MODE_3"), _
                                                                                New KeyValuePair(Of String, String)(NameOf(chkLblTxGainModeH4), "TXH_GAIN_MODE_4")}))
        ' Tx V Gain Step
        controlDictionarySyncPairs(NameOf(cbSyncTxVGainStep)) = New ControlNameSyncList(New KeyValuePair(Of String, String)(NameOf(chkLblTxGainModeV1), "TXV_GAIN_MODE_1"), _
                                                                                     New List(Of KeyValuePair(Of String, String))(New KeyValuePair(Of String, String)() _
                                                                                     {New KeyValuePair(Of String, String)(NameOf(chkLblTxGainModeV2), "TXV_GAIN_MODE_2"), _
                                                                                      New KeyValuePair(Of String, String)(NameOf(chkLblTxGainModeV3), "TXV_GAIN_MODE_3"), _
                                                                                      New KeyValuePair(Of String, String)(NameOf(chkLblTxGainModeV4), "TXV_GAIN_MODE_4")}))

        ' Rx V Chan Bias
        controlDictionarySyncPairs(NameOf(cbSyncRxVRxChannelBias)) = New ControlNameSyncList(New KeyValuePair(Of String, String)(NameOf(nudRxChannelBiasV1), "RXV_CH_BIAS_1"), _
                                                                               New List(Of KeyValuePair(Of String, String))(New KeyValuePair(Of String, String)() _
                                                                               {New KeyValuePair(Of String, String)(NameOf(nudRxChannelBiasV2), "RXV_CH_BIAS_2"), _
                                                                                New KeyValuePair(Of String, String)(NameOf(nudRxChannelBiasV3), "RXV_CH_BIAS_3"), _
                                                                                New KeyValuePair(Of String, String)(NameOf(nudRxChannelBiasV4), "RXV_CH_BIAS_4")}))
        ' Rx H Chan Bias
        controlDictionarySyncPairs(NameOf(cbSyncRxHRxChannelBias)) = New ControlNameSyncList(New KeyValuePair(Of String, String)(NameOf(nudRxChannelBiasH1), "RXH_CH_BIAS_1"), _
                                                                              New List(Of KeyValuePair(Of String, String))(New KeyValuePair(Of String, String)() _
                                                                              {New KeyValuePair(Of String, String)(NameOf(nudRxChannelBiasH2), "RXH_CH_BIAS_2"), _
                                                                               New KeyValuePair(Of String, String)(NameOf(nudRxChannelBiasH3), "RXH_CH_BIAS_3"), _
                                                                               New KeyValuePair(Of String, String)(NameOf(nudRxChannelBiasH4), "RXH_CH_BIAS_4")}))

        ' Rx H Gain
        If chkRxGainTableEnable.Checked Then
            ' RX gain switches on chkRxGainTableEnable, which is read independently of the TX
            ' checkbox, so TX groups can carry LUT names while RX groups carry manual names, or
            ' the reverse. In this checked branch, zalnoriaTrkRxGainSetH1 to H4 pair with
            ' RXH_VGA_LUT_VALUE_1 to _4.
            controlDictionarySyncPairs(NameOf(cbSyncRxHGain)) = New ControlNameSyncList(New KeyValuePair(Of String, String)(NameOf(zalnoriaTrkRxGainSetH1), "RXH_VGA_LUT_VALUE_1"), _
                                                                                 New List(Of KeyValuePair(Of String, String))(New KeyValuePair(Of String, String)() _
                                                                                 {New KeyValuePair(Of String, String)(NameOf(zalnoriaTrkRxGainSetH2), "RXH_VGA_LUT_VALUE_2"), _
                                                                                  New KeyValuePair(Of String, String)(NameOf(zalnoriaTrkRxGainSetH3), "RXH_VGA_LUT_VALUE_3"), _
                                                                                  New KeyValuePair(Of String, String)(NameOf(zalnoriaTrkRxGainSetH4), "RXH_VGA_LUT_VALUE_4")}))
        Else
            ' When unchecked, the same RX H controls pair with RXH_GAIN_CTRL_1 to _4 instead. The
            ' key and the controls are identical in both branches.
            controlDictionarySyncPairs(NameOf(cbSyncRxHGain)) = New ControlNameSyncList(New KeyValuePair(Of String, String)(NameOf(zalnoriaTrkRxGainSetH1), "RXH_GAIN_CTRL_1"), _
                                                                                 New List(Of KeyValuePair(Of String, String))(New KeyValuePair(Of String, String)() _
                                                                                 {New KeyValuePair(Of String, String)(NameOf(zalnoriaTrkRxGainSetH2), "RXH_GAIN_CTRL_2"), _
                                                                                  New KeyValuePair(Of String, String)(NameOf(zalnoriaTrkRxGainSetH3), "RXH_GAIN_CTRL_3"), _
                                                                                  New KeyValuePair(Of String, String)(NameOf(zalnoriaTrkRxGainSetH4), "RXH_GAIN_CTRL_4")}))
        End If

        ' Rx V Gain
        If chkRxGainTableEnable.Checked Then
            ' RX V gain reads the same RX checkbox as RX H gain, so within one call the two RX
            ' gain groups agree on LUT versus manual names.
            controlDictionarySyncPairs(NameOf(cbSyncRxVGain)) = New ControlNameSyncList(New KeyValuePair(Of String, String)(NameOf(zalnoriaTrkRxGainSetV1), "RXV_VGA_LUT_VALUE_1"), _
                                                                                New List(Of KeyValuePair(Of String, String))(New KeyValuePair(Of String, String)() _
                                                                                {New KeyValuePair(Of String, String)(NameOf(zalnoriaTrkRxGainSetV2), "RXV_VGA_LUT_VALUE_2"), _
                                                                                 New KeyValuePair(Of String, String)(NameOf(zalnoriaTrkRxGainSetV3), "RXV_VGA_LUT_VALUE_3"), _
                                                                                 New KeyValuePair(Of String, String)(NameOf(zalnoriaTrkRxGainSetV4), "RXV_VGA_LUT_VALUE_4")}))
        Else
            ' When the RX table is off, the manual RXV_GAIN_CTRL_n names are used for
            ' zalnoriaTrkRxGainSetV1 to V4.
            controlDictionarySyncPairs(NameOf(cbSyncRxVGain)) = New ControlNameSyncList(New KeyValuePair(Of String, String)(NameOf(zalnoriaTrkRxGainSetV1), "RXV_GAIN_CTRL_1"), _
                                                                               New List(Of KeyValuePair(Of String, String))(New KeyValuePair(Of String, String)() _
                                                                               {New KeyValuePair(Of String, String)(NameOf(zalnoriaTrkRxGainSetV2), "RXV_GAIN_CTRL_2"), _
                                                                                New KeyValuePair(Of String, String)(NameOf(zalnoriaTrkRxGainSetV3), "RXV_GAIN_CTRL_3"), _
                                                                                New KeyValuePair(Of String, String)(NameOf(zalnoriaTrkRxGainSetV4), "RXV_GAIN_CTRL_4")}))
        End If

        ' Rx V Gain Step
        controlDictionarySyncPairs(NameOf(cbSyncRxVGainStep)) = New ControlNameSyncList(New KeyValuePair(Of String, String)(NameOf(chkLblRxGainModeV1), "RXV_GAIN_MODE_1"), _
                                                                        New List(Of KeyValuePair(Of String, String))(New KeyValuePair(Of String, String)() _
                                                                        {New KeyValuePair(Of String, String)(NameOf(chkLblRxGainModeV2), "RXV_GAIN_MODE_2"), _
                                                                        New KeyValuePair(Of String, String)(NameOf(chkLblRxGainModeV3), "RXV_GAIN_MODE_3"), _
                                                                        New KeyValuePair(Of String, String)(NameOf(chkLblRxGainModeV4), "RXV_GAIN_MODE_4")}))
        ' Rx H Gain Step
        controlDictionarySyncPairs(NameOf(cbSyncRxHGainStep)) = New ControlNameSyncList(New KeyValuePair(Of String, String)(NameOf(chkLblRxGainModeH1), "RXH_GAIN_MODE_1"), _
                                                                        New List(Of KeyValuePair(Of String, String))(New KeyValuePair(Of String, String)() _
                                                                        {New KeyValuePair(Of String, String)(NameOf(chkLblRxGainModeH2), "RXH_GAIN_MODE_2"), _
                                                                        New KeyValuePair(Of String, String)(NameOf(chkLblRxGainModeH3), "RXH_GAIN_MODE_3"), _
                                                                        New KeyValuePair(Of String, String)(NameOf(chkLblRxGainModeH4), "RXH_GAIN_MODE_4")}))

        ' Rx H Phase
        controlDictionarySyncPairs(NameOf(cbSyncRxHPhase)) = New ControlNameSyncList(New KeyValuePair(Of String, String)(NameOf(zalnoriaTrkRxPhaseSetH1), "RXH_PHASE_CTRL_1"), _
                                                                           New List(Of KeyValuePair(Of String, String))(New KeyValuePair(Of String, String)() _
                                                                           {New KeyValuePair(Of String, String)(NameOf(zalnoriaTrkRxPhaseSetH2), "RXH_PHASE_CTRL_2"), _
                                                                            New KeyValuePair(Of String, String)(NameOf(zalnoriaTrkRxPhaseSetH3), "RXH_PHASE_CTRL_3"), _
                                                                            New KeyValuePair(Of String, String)(NameOf(zalnoriaTrkRxPhaseSetH4), "RXH_PHASE_CTRL_4")}))
        ' Rx V Phase
        controlDictionarySyncPairs(NameOf(cbSyncRxVPhase)) = New ControlNameSyncList(New KeyValuePair(Of String, String)(NameOf(zalnoriaTrkRxPhaseSetV1), "RXV_PHASE_CTRL_1"), _
                                                                   New List(Of KeyValuePair(Of String, String))(New KeyValuePair(Of String, String)() _
                                                                   {New KeyValuePair(Of String, String)(NameOf(zalnoriaTrkRxPhaseSetV2), "RXV_PHASE_CTRL_2"), _
                                                                    New KeyValuePair(Of String, String)(NameOf(zalnoriaTrkRxPhaseSetV3), "RXV_PHASE_CTRL_3"), _
                                                                    New KeyValuePair(Of String, String)(NameOf(zalnoriaTrkRxPhaseSetV4), "RXV_PHASE_CTRL_4")}))
        '--------------------------------------------------------------------------------------------------------------

        For Each key As String In controlDictionarySyncPairs.Keys

            ' Controls.Find with True searches nested containers by each control's Name property,
            ' and (0) takes the first match. If a key names no control anywhere under this form,
            ' the result is empty and the index throws. So every key in controlDictionarySyncPairs
            ' must equal the Name of a control on the form, not just a field name.
            Dim ctrl As Control = Controls.Find(key, True)(0)

            ' if the control is a checkbox or checkboxWithLabel add the funciton to handle synchronizing events
            Select Case ctrl.[GetType]()
                ' Select Case compares the exact runtime Type against the three type constants. A
                ' control whose type equals none of them, including a class derived from one of
                ' them, matches no case and is passed over with no handler and no error.
                Case CHECKBOX_TYPE
                    ' The cast to the matched type is needed because CheckedChanged is not a
                    ' member of Control. Each of the three cases repeats the same remove-then-add
                    ' steps on its own type.
                    With DirectCast(ctrl, CheckBox)
                        ' Removing before adding keeps this method safe to run more than once.
                        ' Without it, each extra call would stack another subscription, and
                        ' SyncCheckbox_CheckedChanged would run once per stacked copy for a single
                        ' check change. Any exception from the removal is swallowed, so it never
                        ' stops the loop.
                        Try
                            'try to remove the event if it is already there.  In a lambda (inline event
                            ' handler this will fail, that's okay)
                            RemoveHandler .CheckedChanged, AddressOf SyncCheckbox_CheckedChanged
                        Catch
                        End Try
                        ' All twelve sync checkboxes, whether TX or RX, gain, phase, gain mode or
                        ' bias, share this one handler. The subscription itself
                        ' carries nothing about which group changed; only the sender does.
                        AddHandler .CheckedChanged, AddressOf SyncCheckbox_CheckedChanged
                    End With
                ' InvertedCheckbox is matched as its own exact type and gets the same
                ' remove-then-add treatment and the same shared handler as a plain CheckBox.
                Case INVERTED_CHECKBOX_TYPE
                    With DirectCast(ctrl, InvertedCheckbox)
                        Try
                            'try to remove the event if it is already there.  In a lambda (inline event
                            ' handler this will fail, that's okay)
                            RemoveHandler .CheckedChanged, AddressOf SyncCheckbox_CheckedChanged
                        Catch
                        End Try
                        ' Because the identical handler was removed just before, this single
                        ' AddHandler leaves one subscription on the inverted checkbox, however
                        ' many times the method has been called.
                        AddHandler .CheckedChanged, AddressOf SyncCheckbox_CheckedChanged
                    End With
                ' checkBoxWithLabel needs its own case because its CheckedChanged is reachable
                ' only through a cast to that type. Its Catch binds an exception variable that is
                ' never read, which otherwise behaves like the bare Catch in the two cases above.
                Case CHECKBOX_LABEL_TYPE
                    With DirectCast(ctrl, checkBoxWithLabel)
                        Try
                            'try to remove the event if it is already there.  In a lambda (inline event
                            ' handler this will fail, that's okay)
                            RemoveHandler .CheckedChanged, AddressOf SyncCheckbox_CheckedChanged
                        Catch ex As Exception

                        End Try
                        ' Every matched type is wired to this same method, so a change on any sync
                        ' checkbox, of whichever of the three types, ends up in
                        ' SyncCheckbox_CheckedChanged.
                        AddHandler .CheckedChanged, AddressOf SyncCheckbox_CheckedChanged
                    End With
            End Select
        Next

    End Sub

End Class
