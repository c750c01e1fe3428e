' Three menu macros put the board into preset states by toggling form checkboxes and letting their
' CheckedChanged handlers act. Two handlers switch the eight Tx or eight Rx gain sliders between
' lookup-table index mode and raw gain-control mode, then reload the slider values from dut. One
' handler writes the device registers to a CSV file. The macros bracket their steps with
' LockWindowUpdate, SuspendLayout/ResumeLayout and the RUNNING_MACRO flag. They also turn
' chkIncludeGainLUT off for the run and restore it afterwards. The gain handlers use
' SETTING_DEFAULT_VALUES and SEND_SLIDER_DATA to mark which assignments are setup and which are
' slider data.
Imports System.Collections.Concurrent
Imports System.IO
Imports System.Math
Imports System.Runtime.InteropServices
Imports F5xx8_DLL

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'User declarations here


    'Control Declarations
#Region "Macros"
    'Macro Button Click subs go here'


    Private Sub EnableRxV1V4MaxGainToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EnableRxV1V4MaxGainToolStripMenuItem.Click
        ' Freezes drawing of the form until the matching LockWindowUpdate(FORM_EMPTY_HANDLE) call
        ' near the end. Every path through this method must reach that second call, or the window
        ' stays unpainted.
        LockWindowUpdate(FORM_HANDLE)

        ' The original state is kept in a local so it can be put back after the macro. Only a
        ' checkbox that was checked is unchecked and later rechecked.
        Dim INC_GAIN_LUT_STATE As Boolean = chkIncludeGainLUT.Checked
        If INC_GAIN_LUT_STATE Then chkIncludeGainLUT.Checked = False 'Turn this off when running a macro if it is on
        ' Both enable boxes are cleared first so that setting them True later is a real change. In
        ' WinForms only a change raises CheckedChanged, so this makes their handlers run.
        If chkLblVEn.Checked = True Then chkLblVEn.Checked = False
        If chkLblHEn.Checked = True Then chkLblHEn.Checked = False
        ' Stays True only while the macro steps run. It is cleared before chkIncludeGainLUT is
        ' restored, so that restore happens outside the macro span.
        RUNNING_MACRO = True
        SuspendLayout()
        ' The order is sync controls cleared, then device defaults, then the channel checkboxes.
        ' Later steps build on the defaults state.
        ClearAllSyncControls()
        programDeviceDefaults()
        ' Unchecking raises CheckedChanged only if the box was checked; otherwise nothing fires
        ' for the H path.
        chkLblTrxH.Checked = False
        ' Either branch runs the TrxV handler exactly once and leaves the box unchecked.
        ' Unchecking a checked box fires the event; an already unchecked box would fire nothing,
        ' so its handler is called directly.
        If chkLblTrxV.Checked Then
            chkLblTrxV.Checked = False
        Else
            chkLblTrxV_CheckedChanged(sender, e)
        End If
        ' Now a False-to-True change because of the earlier clear, so the V enable handler fires.
        ' Master bias is turned on after it.
        chkLblVEn.Checked = True
        chkLblMasterBiasEn.Checked = True
        ResumeLayout()
        RUNNING_MACRO = False
        ' Restored after RUNNING_MACRO is False, so this CheckedChanged runs as an ordinary user
        ' change.
        If INC_GAIN_LUT_STATE = True Then chkIncludeGainLUT.Checked = True
        LockWindowUpdate(FORM_EMPTY_HANDLE)
        ' Control.Invoke runs updateProgressBar synchronously on the UI thread. The call happens
        ' after the window lock is released, so the update can be drawn.
        Invoke(Sub()
                   updateProgressBar()
               End Sub)
    End Sub

    ''' <summary>
    ''' Same sequence as the V-only macro, but it drives both the TrxV and TrxH paths. It also ends
    ''' with both V and H enabled.
    ''' </summary>
    Private Sub EnableRxAllHVMaxGainToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EnableRxAllHVMaxGainToolStripMenuItem.Click
        LockWindowUpdate(FORM_HANDLE)

        Dim INC_GAIN_LUT_STATE As Boolean = chkIncludeGainLUT.Checked
        If INC_GAIN_LUT_STATE Then chkIncludeGainLUT.Checked = False 'Turn this off when running a macro if it is on
        If chkLblVEn.Checked = True Then chkLblVEn.Checked = False
        If chkLblHEn.Checked = True Then chkLblHEn.Checked = False
        RUNNING_MACRO = True
        SuspendLayout()
        ClearAllSyncControls()
        programDeviceDefaults()
        ' The branches are the mirror of the V-only macro but have the same effect. An unchecked
        ' box gets its handler called directly; a checked box is unchecked so its event fires.
        If chkLblTrxV.Checked = False Then
            chkLblTrxV_CheckedChanged(sender, e)
        Else
            chkLblTrxV.Checked = False
        End If
        ' The H path gets the same once-only handler run as V.
        If chkLblTrxH.Checked = False Then
            chkLblTrxH_CheckedChanged(sender, e)
        Else
            chkLblTrxH.Checked = False
        End If
        chkLblVEn.Checked = True
        ' Fires because chkLblHEn was forced False earlier in this method.
        chkLblHEn.Checked = True
        chkLblMasterBiasEn.Checked = True
        ResumeLayout()
        RUNNING_MACRO = False
        If INC_GAIN_LUT_STATE = True Then chkIncludeGainLUT.Checked = True
        LockWindowUpdate(FORM_EMPTY_HANDLE)
        Invoke(Sub()
                   updateProgressBar()
               End Sub)
    End Sub

    ''' <summary>
    ''' Standby skips ClearAllSyncControls and programDeviceDefaults. It only leaves both channel
    ''' enables off and master bias on, using the same lock, flag and LUT-checkbox bracketing.
    ''' </summary>
    Private Sub StandbyToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles StandbyToolStripMenuItem.Click
        LockWindowUpdate(FORM_HANDLE)
        Dim INC_GAIN_LUT_STATE As Boolean = chkIncludeGainLUT.Checked
        If INC_GAIN_LUT_STATE Then chkIncludeGainLUT.Checked = False 'Turn this off when running a macro if it is on
        If chkLblVEn.Checked = True Then chkLblVEn.Checked = False
        If chkLblHEn.Checked = True Then chkLblHEn.Checked = False
        RUNNING_MACRO = True
        SuspendLayout()
        ' Both boxes were already cleared above, so these assignments raise no further
        ' CheckedChanged.
        chkLblVEn.Checked = False
        chkLblHEn.Checked = False
        chkLblMasterBiasEn.Checked = True
        ResumeLayout()
        RUNNING_MACRO = False
        If INC_GAIN_LUT_STATE = True Then chkIncludeGainLUT.Checked = True
        LockWindowUpdate(FORM_EMPTY_HANDLE)
        Invoke(Sub()
                   updateProgressBar()
               End Sub)
    End Sub

#End Region

#Region "Gain LUT Management"
    ''' <summary>
    ''' Reconfigures all eight Tx gain sliders for the mode chosen by chkTxGainTableEnable. It then
    ''' reloads their values from the matching dut class variables.
    ''' </summary>
    Private Sub chkTxGainTableEnable_CheckedChanged(sender As Object, e As EventArgs) Handles chkTxGainTableEnable.CheckedChanged
        ' Does nothing during startup or before the form is shown. Changes made while the form is
        ' being built do not touch dut.
        If (GUI_STARTING_UP = True) Or (Not GUI_DISPLAYED) Then
            Exit Sub
        End If
        ' Stays True while slider limits and correction boxes are rewritten. It is cleared before
        ' the slider values are loaded.
        SETTING_DEFAULT_VALUES = True
        DefineSyncCheckboxControls()
        DefineSyncCheckboxControlsCommon()
        ' The sync handler is called directly for both Tx sync boxes so their state is recomputed
        ' before any slider changes. The sender is the sync box itself and the EventArgs are
        ' fresh.
        SyncCheckbox_CheckedChanged(cbSyncTxHGain, New EventArgs) 'Reset the Gain Sync control PATH determinatino variables before doing something
        SyncCheckbox_CheckedChanged(cbSyncTxVGain, New EventArgs)
        ' In table mode a slider position is a table index. It runs up to TX_VGA_LUT_SIZE - 1 in
        ' steps of 1, with large steps and ticks of 4.
        If chkTxGainTableEnable.Checked = True Then 'Enabled
            dut.TX_VGA_LUT_ENABLED = True
            ' Top index of the table; for example, a 32-entry table gives a maximum of 31.
            Dim rangeAdjust As Integer = dut.TX_VGA_LUT_SIZE - 1
            ' Limits are set before the values below. Each loaded value is then checked against
            ' the maximum for the new mode, not the old one.
            zalnoriaTrkTxGainSetH1.maxValue = rangeAdjust
            zalnoriaTrkTxGainSetH2.maxValue = rangeAdjust
            zalnoriaTrkTxGainSetH3.maxValue = rangeAdjust
            zalnoriaTrkTxGainSetH4.maxValue = rangeAdjust
            zalnoriaTrkTxGainSetV1.maxValue = rangeAdjust
            zalnoriaTrkTxGainSetV2.maxValue = rangeAdjust
            zalnoriaTrkTxGainSetV3.maxValue = rangeAdjust
            zalnoriaTrkTxGainSetV4.maxValue = rangeAdjust
            zalnoriaTrkTxGainSetH1.ChangeSmall = 1
            zalnoriaTrkTxGainSetH2.ChangeSmall = 1
            zalnoriaTrkTxGainSetH3.ChangeSmall = 1
            zalnoriaTrkTxGainSetH4.ChangeSmall = 1
            zalnoriaTrkTxGainSetV1.ChangeSmall = 1
            zalnoriaTrkTxGainSetV2.ChangeSmall = 1
            zalnoriaTrkTxGainSetV3.ChangeSmall = 1
            zalnoriaTrkTxGainSetV4.ChangeSmall = 1
            zalnoriaTrkTxGainSetH1.ChangeLarge = 4
            zalnoriaTrkTxGainSetH2.ChangeLarge = 4
            zalnoriaTrkTxGainSetH3.ChangeLarge = 4
            zalnoriaTrkTxGainSetH4.ChangeLarge = 4
            zalnoriaTrkTxGainSetV1.ChangeLarge = 4
            zalnoriaTrkTxGainSetV2.ChangeLarge = 4
            zalnoriaTrkTxGainSetV3.ChangeLarge = 4
            zalnoriaTrkTxGainSetV4.ChangeLarge = 4
            zalnoriaTrkTxGainSetH1.ChangeIncrement = 1
            zalnoriaTrkTxGainSetH2.ChangeIncrement = 1
            zalnoriaTrkTxGainSetH3.ChangeIncrement = 1
            zalnoriaTrkTxGainSetH4.ChangeIncrement = 1
            zalnoriaTrkTxGainSetV1.ChangeIncrement = 1
            zalnoriaTrkTxGainSetV2.ChangeIncrement = 1
            zalnoriaTrkTxGainSetV3.ChangeIncrement = 1
            zalnoriaTrkTxGainSetV4.ChangeIncrement = 1
            zalnoriaTrkTxGainSetH1.tickInterval = 4
            zalnoriaTrkTxGainSetH2.tickInterval = 4
            zalnoriaTrkTxGainSetH3.tickInterval = 4
            zalnoriaTrkTxGainSetH4.tickInterval = 4
            zalnoriaTrkTxGainSetV1.tickInterval = 4
            zalnoriaTrkTxGainSetV2.tickInterval = 4
            zalnoriaTrkTxGainSetV3.tickInterval = 4
            zalnoriaTrkTxGainSetV4.tickInterval = 4

            ' Table mode shows the stored correction values but locks the boxes so they cannot be
            ' edited. Here each value is written before its box is disabled.
            nudTxGainCorrH.Value = Convert.ToDecimal(dut.GetClassVariableValue("TXH_GAIN_CORR"))
            nudTxGainCorrH.Enabled = False
            nudTxGainCorrV.Value = Convert.ToDecimal(dut.GetClassVariableValue("TXV_GAIN_CORR"))
            nudTxGainCorrV.Enabled = False
            SETTING_DEFAULT_VALUES = False
            ' With SEND_SLIDER_DATA True, the value assignments below count as slider data. It is
            ' reset to False as soon as all eight are loaded.
            SEND_SLIDER_DATA = True
            ' Table mode loads each slider from its own TXH or TXV VGA LUT value class variable,
            ' channels 1 to 4.
            zalnoriaTrkTxGainSetH1.Value = dut.GetClassVariableValue("TXH_VGA_LUT_VALUE_1")
            zalnoriaTrkTxGainSetH2.Value = dut.GetClassVariableValue("TXH_VGA_LUT_VALUE_2")
            zalnoriaTrkTxGainSetH3.Value = dut.GetClassVariableValue("TXH_VGA_LUT_VALUE_3")
            zalnoriaTrkTxGainSetH4.Value = dut.GetClassVariableValue("TXH_VGA_LUT_VALUE_4")
            zalnoriaTrkTxGainSetV1.Value = dut.GetClassVariableValue("TXV_VGA_LUT_VALUE_1")
            zalnoriaTrkTxGainSetV2.Value = dut.GetClassVariableValue("TXV_VGA_LUT_VALUE_2")
            zalnoriaTrkTxGainSetV3.Value = dut.GetClassVariableValue("TXV_VGA_LUT_VALUE_3")
            zalnoriaTrkTxGainSetV4.Value = dut.GetClassVariableValue("TXV_VGA_LUT_VALUE_4")
            SEND_SLIDER_DATA = False
        Else 'Disabled
            dut.TX_VGA_LUT_ENABLED = False
            ' 252 is the largest multiple of 4 that fits in a byte. Raw mode therefore moves in
            ' steps of 4, with large steps and ticks of 16.
            Dim rangeAdjust As Integer = 252 '(2 ^ 8) - 4
            zalnoriaTrkTxGainSetH1.maxValue = rangeAdjust
            zalnoriaTrkTxGainSetH2.maxValue = rangeAdjust
            zalnoriaTrkTxGainSetH3.maxValue = rangeAdjust
            zalnoriaTrkTxGainSetH4.maxValue = rangeAdjust
            zalnoriaTrkTxGainSetV1.maxValue = rangeAdjust
            zalnoriaTrkTxGainSetV2.maxValue = rangeAdjust
            zalnoriaTrkTxGainSetV3.maxValue = rangeAdjust
            zalnoriaTrkTxGainSetV4.maxValue = rangeAdjust
            zalnoriaTrkTxGainSetH1.ChangeSmall = 4
            zalnoriaTrkTxGainSetH2.ChangeSmall = 4
            zalnoriaTrkTxGainSetH3.ChangeSmall = 4
            zalnoriaTrkTxGainSetH4.ChangeSmall = 4
            zalnoriaTrkTxGainSetV1.ChangeSmall = 4
            zalnoriaTrkTxGainSetV2.ChangeSmall = 4
            zalnoriaTrkTxGainSetV3.ChangeSmall = 4
            zalnoriaTrkTxGainSetV4.ChangeSmall = 4
            zalnoriaTrkTxGainSetH1.ChangeLarge = 16
            zalnoriaTrkTxGainSetH2.ChangeLarge = 16
            zalnoriaTrkTxGainSetH3.ChangeLarge = 16
            zalnoriaTrkTxGainSetH4.ChangeLarge = 16
            zalnoriaTrkTxGainSetV1.ChangeLarge = 16
            zalnoriaTrkTxGainSetV2.ChangeLarge = 16
            zalnoriaTrkTxGainSetV3.ChangeLarge = 16
            zalnoriaTrkTxGainSetV4.ChangeLarge = 16
            zalnoriaTrkTxGainSetH1.ChangeIncrement = 4
            zalnoriaTrkTxGainSetH2.ChangeIncrement = 4
            zalnoriaTrkTxGainSetH3.ChangeIncrement = 4
            zalnoriaTrkTxGainSetH4.ChangeIncrement = 4
            zalnoriaTrkTxGainSetV1.ChangeIncrement = 4
            zalnoriaTrkTxGainSetV2.ChangeIncrement = 4
            zalnoriaTrkTxGainSetV3.ChangeIncrement = 4
            zalnoriaTrkTxGainSetV4.ChangeIncrement = 4
            zalnoriaTrkTxGainSetH1.tickInterval = 16
            zalnoriaTrkTxGainSetH2.tickInterval = 16
            zalnoriaTrkTxGainSetH3.tickInterval = 16
            zalnoriaTrkTxGainSetH4.tickInterval = 16
            zalnoriaTrkTxGainSetV1.tickInterval = 16
            zalnoriaTrkTxGainSetV2.tickInterval = 16
            zalnoriaTrkTxGainSetV3.tickInterval = 16
            zalnoriaTrkTxGainSetV4.tickInterval = 16

            ' Raw mode re-enables the correction boxes. Here each box is enabled before its value
            ' is written.
            nudTxGainCorrH.Enabled = True
            nudTxGainCorrH.Value = Convert.ToDecimal(dut.GetClassVariableValue("TXH_GAIN_CORR"))
            nudTxGainCorrV.Enabled = True
            nudTxGainCorrV.Value = Convert.ToDecimal(dut.GetClassVariableValue("TXV_GAIN_CORR"))
            SETTING_DEFAULT_VALUES = False
            SEND_SLIDER_DATA = True
            ' And 252 clears the two low bits, so the slider lands on a multiple of 4 that matches
            ' its step. For example, 151 becomes 148.
            zalnoriaTrkTxGainSetH1.Value = dut.GetClassVariableValue("TXH_GAIN_CTRL_1") And 252
            zalnoriaTrkTxGainSetH2.Value = dut.GetClassVariableValue("TXH_GAIN_CTRL_2") And 252
            zalnoriaTrkTxGainSetH3.Value = dut.GetClassVariableValue("TXH_GAIN_CTRL_3") And 252
            zalnoriaTrkTxGainSetH4.Value = dut.GetClassVariableValue("TXH_GAIN_CTRL_4") And 252
            zalnoriaTrkTxGainSetV1.Value = dut.GetClassVariableValue("TXV_GAIN_CTRL_1") And 252
            zalnoriaTrkTxGainSetV2.Value = dut.GetClassVariableValue("TXV_GAIN_CTRL_2") And 252
            zalnoriaTrkTxGainSetV3.Value = dut.GetClassVariableValue("TXV_GAIN_CTRL_3") And 252
            zalnoriaTrkTxGainSetV4.Value = dut.GetClassVariableValue("TXV_GAIN_CTRL_4") And 252
            SEND_SLIDER_DATA = False
        End If
    End Sub

    ''' <summary>
    ''' Rx counterpart of the Tx table toggle, with the same two modes, limits and load order. It
    ''' calls only DefineSyncCheckboxControls, not DefineSyncCheckboxControlsCommon.
    ''' </summary>
    Private Sub chkRxGainTableEnable_CheckedChanged(sender As Object, e As EventArgs) Handles chkRxGainTableEnable.CheckedChanged
        If (GUI_STARTING_UP = True) Or (Not GUI_DISPLAYED) Then
            Exit Sub
        End If
        SETTING_DEFAULT_VALUES = True
        DefineSyncCheckboxControls()
        ' The Rx sync state is recomputed before the sliders change, as in the Tx handler.
        SyncCheckbox_CheckedChanged(cbSyncRxHGain, New EventArgs) 'Reset the Gain Sync control PATH determinatino variables before doing something
        SyncCheckbox_CheckedChanged(cbSyncRxVGain, New EventArgs)
        If chkRxGainTableEnable.Checked = True Then 'Enabled
            dut.RX_VGA_LUT_ENABLED = True
            ' Maximum index from RX_VGA_LUT_SIZE; for example, 64 entries gives 63.
            Dim rangeAdjust As Integer = dut.RX_VGA_LUT_SIZE - 1
            zalnoriaTrkRxGainSetH1.maxValue = rangeAdjust
            zalnoriaTrkRxGainSetH2.maxValue = rangeAdjust
            zalnoriaTrkRxGainSetH3.maxValue = rangeAdjust
            zalnoriaTrkRxGainSetH4.maxValue = rangeAdjust
            zalnoriaTrkRxGainSetV1.maxValue = rangeAdjust
            zalnoriaTrkRxGainSetV2.maxValue = rangeAdjust
            zalnoriaTrkRxGainSetV3.maxValue = rangeAdjust
            zalnoriaTrkRxGainSetV4.maxValue = rangeAdjust
            zalnoriaTrkRxGainSetH1.ChangeSmall = 1
            zalnoriaTrkRxGainSetH2.ChangeSmall = 1
            zalnoriaTrkRxGainSetH3.ChangeSmall = 1
            zalnoriaTrkRxGainSetH4.ChangeSmall = 1
            zalnoriaTrkRxGainSetV1.ChangeSmall = 1
            zalnoriaTrkRxGainSetV2.ChangeSmall = 1
            zalnoriaTrkRxGainSetV3.ChangeSmall = 1
            zalnoriaTrkRxGainSetV4.ChangeSmall = 1
            zalnoriaTrkRxGainSetH1.ChangeLarge = 4
            zalnoriaTrkRxGainSetH2.ChangeLarge = 4
            zalnoriaTrkRxGainSetH3.ChangeLarge = 4
            zalnoriaTrkRxGainSetH4.ChangeLarge = 4
            zalnoriaTrkRxGainSetV1.ChangeLarge = 4
            zalnoriaTrkRxGainSetV2.ChangeLarge = 4
            zalnoriaTrkRxGainSetV3.ChangeLarge = 4
            zalnoriaTrkRxGainSetV4.ChangeLarge = 4
            zalnoriaTrkRxGainSetH1.ChangeIncrement = 1
            zalnoriaTrkRxGainSetH2.ChangeIncrement = 1
            zalnoriaTrkRxGainSetH3.ChangeIncrement = 1
            zalnoriaTrkRxGainSetH4.ChangeIncrement = 1
            zalnoriaTrkRxGainSetV1.ChangeIncrement = 1
            zalnoriaTrkRxGainSetV2.ChangeIncrement = 1
            zalnoriaTrkRxGainSetV3.ChangeIncrement = 1
            zalnoriaTrkRxGainSetV4.ChangeIncrement = 1
            zalnoriaTrkRxGainSetH1.tickInterval = 4
            zalnoriaTrkRxGainSetH2.tickInterval = 4
            zalnoriaTrkRxGainSetH3.tickInterval = 4
            zalnoriaTrkRxGainSetH4.tickInterval = 4
            zalnoriaTrkRxGainSetV1.tickInterval = 4
            zalnoriaTrkRxGainSetV2.tickInterval = 4
            zalnoriaTrkRxGainSetV3.tickInterval = 4
            zalnoriaTrkRxGainSetV4.tickInterval = 4

            ' Unlike the Tx handler, each box is disabled before its value is written.
            nudRxGainCorrH.Enabled = False
            nudRxGainCorrH.Value = Convert.ToDecimal(dut.GetClassVariableValue("RXH_GAIN_CORR"))
            nudRxGainCorrV.Enabled = False
            nudRxGainCorrV.Value = Convert.ToDecimal(dut.GetClassVariableValue("RXV_GAIN_CORR"))
            SETTING_DEFAULT_VALUES = False
            SEND_SLIDER_DATA = True
            ' Table mode loads each slider from its RXH or RXV VGA LUT value class variable.
            zalnoriaTrkRxGainSetH1.Value = dut.GetClassVariableValue("RXH_VGA_LUT_VALUE_1")
            zalnoriaTrkRxGainSetH2.Value = dut.GetClassVariableValue("RXH_VGA_LUT_VALUE_2")
            zalnoriaTrkRxGainSetH3.Value = dut.GetClassVariableValue("RXH_VGA_LUT_VALUE_3")
            zalnoriaTrkRxGainSetH4.Value = dut.GetClassVariableValue("RXH_VGA_LUT_VALUE_4")
            zalnoriaTrkRxGainSetV1.Value = dut.GetClassVariableValue("RXV_VGA_LUT_VALUE_1")
            zalnoriaTrkRxGainSetV2.Value = dut.GetClassVariableValue("RXV_VGA_LUT_VALUE_2")
            zalnoriaTrkRxGainSetV3.Value = dut.GetClassVariableValue("RXV_VGA_LUT_VALUE_3")
            zalnoriaTrkRxGainSetV4.Value = dut.GetClassVariableValue("RXV_VGA_LUT_VALUE_4")
            SEND_SLIDER_DATA = False
        Else 'Disabled
            dut.RX_VGA_LUT_ENABLED = False
            ' Same byte-range cap of 252 with steps of 4 as the Tx raw mode.
            Dim rangeAdjust As Integer = 252 '(2 ^ 8) - 4
            zalnoriaTrkRxGainSetH1.maxValue = rangeAdjust
            zalnoriaTrkRxGainSetH2.maxValue = rangeAdjust
            zalnoriaTrkRxGainSetH3.maxValue = rangeAdjust
            zalnoriaTrkRxGainSetH4.maxValue = rangeAdjust
            zalnoriaTrkRxGainSetV1.maxValue = rangeAdjust
            zalnoriaTrkRxGainSetV2.maxValue = rangeAdjust
            zalnoriaTrkRxGainSetV3.maxValue = rangeAdjust
            zalnoriaTrkRxGainSetV4.maxValue = rangeAdjust
            zalnoriaTrkRxGainSetH1.ChangeSmall = 4
            zalnoriaTrkRxGainSetH2.ChangeSmall = 4
            zalnoriaTrkRxGainSetH3.ChangeSmall = 4
            zalnoriaTrkRxGainSetH4.ChangeSmall = 4
            zalnoriaTrkRxGainSetV1.ChangeSmall = 4
            zalnoriaTrkRxGainSetV2.ChangeSmall = 4
            zalnoriaTrkRxGainSetV3.ChangeSmall = 4
            zalnoriaTrkRxGainSetV4.ChangeSmall = 4
            zalnoriaTrkRxGainSetH1.ChangeLarge = 16
            zalnoriaTrkRxGainSetH2.ChangeLarge = 16
            zalnoriaTrkRxGainSetH3.ChangeLarge = 16
            zalnoriaTrkRxGainSetH4.ChangeLarge = 16
            zalnoriaTrkRxGainSetV1.ChangeLarge = 16
            zalnoriaTrkRxGainSetV2.ChangeLarge = 16
            zalnoriaTrkRxGainSetV3.ChangeLarge = 16
            zalnoriaTrkRxGainSetV4.ChangeLarge = 16
            zalnoriaTrkRxGainSetH1.ChangeIncrement = 4
            zalnoriaTrkRxGainSetH2.ChangeIncrement = 4
            zalnoriaTrkRxGainSetH3.ChangeIncrement = 4
            zalnoriaTrkRxGainSetH4.ChangeIncrement = 4
            zalnoriaTrkRxGainSetV1.ChangeIncrement = 4
            zalnoriaTrkRxGainSetV2.ChangeIncrement = 4
            zalnoriaTrkRxGainSetV3.ChangeIncrement = 4
            zalnoriaTrkRxGainSetV4.ChangeIncrement = 4
            zalnoriaTrkRxGainSetH1.tickInterval = 16
            zalnoriaTrkRxGainSetH2.tickInterval = 16
            zalnoriaTrkRxGainSetH3.tickInterval = 16
            zalnoriaTrkRxGainSetH4.tickInterval = 16
            zalnoriaTrkRxGainSetV1.tickInterval = 16
            zalnoriaTrkRxGainSetV2.tickInterval = 16
            zalnoriaTrkRxGainSetV3.tickInterval = 16
            zalnoriaTrkRxGainSetV4.tickInterval = 16

            ' Raw mode enables the Rx correction boxes again and reloads them from RXH_GAIN_CORR
            ' and RXV_GAIN_CORR.
            nudRxGainCorrH.Enabled = True
            nudRxGainCorrH.Value = Convert.ToDecimal(dut.GetClassVariableValue("RXH_GAIN_CORR"))
            nudRxGainCorrV.Enabled = True
            nudRxGainCorrV.Value = Convert.ToDecimal(dut.GetClassVariableValue("RXV_GAIN_CORR"))
            SETTING_DEFAULT_VALUES = False
            SEND_SLIDER_DATA = True
            ' The raw gain-control value is masked with And 252 so it sits on the 4-step grid.
            zalnoriaTrkRxGainSetH1.Value = dut.GetClassVariableValue("RXH_GAIN_CTRL_1") And 252
            zalnoriaTrkRxGainSetH2.Value = dut.GetClassVariableValue("RXH_GAIN_CTRL_2") And 252
            zalnoriaTrkRxGainSetH3.Value = dut.GetClassVariableValue("RXH_GAIN_CTRL_3") And 252
            zalnoriaTrkRxGainSetH4.Value = dut.GetClassVariableValue("RXH_GAIN_CTRL_4") And 252
            zalnoriaTrkRxGainSetV1.Value = dut.GetClassVariableValue("RXV_GAIN_CTRL_1") And 252
            zalnoriaTrkRxGainSetV2.Value = dut.GetClassVariableValue("RXV_GAIN_CTRL_2") And 252
            zalnoriaTrkRxGainSetV3.Value = dut.GetClassVariableValue("RXV_GAIN_CTRL_3") And 252
            zalnoriaTrkRxGainSetV4.Value = dut.GetClassVariableValue("RXV_GAIN_CTRL_4") And 252
            SEND_SLIDER_DATA = False
        End If
    End Sub


#End Region

#Region "Save / Open"

    ''' <summary>
    ''' Writes the device register values to a CSV file chosen by the user. Failures and success are
    ''' reported through message boxes centred on this form.
    ''' </summary>
    Private Sub SaveRegistersMenuItem_Click(sender As Object, e As EventArgs) Handles SaveRegistersMenuItem.Click
        ' Without a valid adapter it refuses at once, showing an error and no dialog.
        If VALID_ADAPTER_CONNECTED = False Then
            Using New CenteredMessageBox(Me)
                MessageBox.Show("Please connect the USB Interface board to the evaluation board prior to saving register data." + vbCrLf, "File Save Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Using
            Exit Sub
        End If
        ' If dut is Nothing, the method ends with no dialog and no message.
        If Not IsNothing(dut) Then
            Dim sfd As SaveFileDialog
            Try
                ' OpenBoard(Nothing) runs both before the dialog and again just before
                ' SaveRegisterFile. Any error it raises is reported by the Catch below.
                OpenBoard(Nothing)

                sfd = New SaveFileDialog
                ' The file need not exist but its folder must. A missing extension gets .csv
                ' added.
                sfd.CheckFileExists = False
                sfd.AddExtension = True
                sfd.CheckPathExists = True
                sfd.Filter = "CSV Files (*.csv)|*.csv"
                sfd.DefaultExt = ".csv"
                sfd.SupportMultiDottedExtensions = True
                sfd.ValidateNames = True
                sfd.Title = "Select the path and enter a filename for the register value file to save:"
                sfd.InitialDirectory = deviceSettingOpenPath
                ' Cancelling leaves quietly, before deviceSettingOpenPath changes and with no
                ' message.
                If sfd.ShowDialog() = Windows.Forms.DialogResult.Cancel Then Exit Sub
                deviceSettingOpenPath = Path.GetDirectoryName(sfd.FileName)
                'Now grab the current register settings of the device
                OpenBoard(Nothing)
                ' Gets the full path from the dialog, with any added .csv extension included.
                dut.SaveRegisterFile(sfd.FileName)
            Catch ex As Exception
                Using New CenteredMessageBox(Me)
                    MessageBox.Show("There was a problem saving the register values file." + vbCrLf + ex.Message + vbCrLf + "Please verify the path you have selected has write privledges and try saving the file again.", "File Save Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End Using
                Exit Sub
            End Try
            ' Reached only when the Try block finished without an exception.
            Using New CenteredMessageBox(Me)
                MessageBox.Show("Register values file saved successfully.", "Register values File Save Completed", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End Using
        End If
    End Sub

#End Region

End Class
