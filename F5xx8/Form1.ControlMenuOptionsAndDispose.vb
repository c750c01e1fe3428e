' Holds the main form's menu handlers, an adapter-selection handler and the designer's Dispose
' override. Each menu handler that touches hardware first calls OpenBoard and runs
' dut.SpiWriteReadTest. If that test fails, it shows an error, unchecks its menu item where there
' is one, and stops. Exceptions are logged against the selected chip address, shown in a centered
' message box and followed by resetFtdiBoardSyncGui. Picking a different adapter closes an open
' dut and raises needsSpiConfiguration.
Option Explicit On
Option Infer Off

Imports System.Threading.Thread
Imports System.ComponentModel
Imports F5xx8_DLL
Imports F5xx8_DLL.SensorCalibration
Imports System.Math

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

    '********************************************************************************************
    '    General GUI event handlers below here
    '********************************************************************************************

    Private Sub ReadModifyWriteMenuItem_Click(sender As Object, e As EventArgs) Handles ReadModifyWriteMenuItem.Click
        Try
            If Not IsNothing(dut) Then
                ' The link is tested only when the item has just been checked. Unchecking skips
                ' the test and goes straight to clearing READ_MODIFY_WRITE.
                If ReadModifyWriteMenuItem.Checked Then
                    OpenBoard(Nothing)
                    If Not dut.SpiWriteReadTest() Then
                        Using New CenteredMessageBox(Me)
                            MessageBox.Show("Unable to communicate reliably with the device." & vbCrLf & "Please make sure the USB Interface board and power supplies are connected and enabled.", "Device Communication Error", MessageBoxButtons.OK, MessageBoxIcon.Hand)
                        End Using
                        ' Reverting the check keeps the menu in step with dut.READ_MODIFY_WRITE,
                        ' which this path leaves unchanged.
                        ReadModifyWriteMenuItem.Checked = False
                        Exit Sub
                    End If
                End If
                ' Copies the menu state onto the device object, so it both turns read-modify-write
                ' on and turns it off.
                dut.READ_MODIFY_WRITE = ReadModifyWriteMenuItem.Checked
            End If
        Catch ex As Exception
            ' When an inner exception exists, its message is logged and shown instead of the outer
            ' one. Either way the log entry is keyed by the chip address read from cbChipAddress,
            ' so an item must be selected there.
            If Not IsNothing(ex.InnerException) Then
                logBitFieldObj.AddAddressedLogEntry(Convert.ToInt32(cbChipAddress.Items(cbChipAddress.SelectedIndex)), logBitFieldObj.RemoveTextUpToColon(ex.InnerException.Message))
                Using New CenteredMessageBox(Me)
                    MessageBox.Show("Exception in writing hardware" & vbCrLf & ex.InnerException.Message)
                    ' Runs inside the centered-box scope, after the user dismisses the message.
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
    End Sub

    Private Sub UpdateControlsFromDeviceToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles UpdateControlsFromDeviceToolStripMenuItem.Click
        Try
            If Not IsNothing(dut) Then
                OpenBoard(Nothing)
                ' A failed link test returns before any control is touched, so the form keeps
                ' showing its previous values.
                If Not dut.SpiWriteReadTest() Then
                    Using New CenteredMessageBox(Me)
                        MessageBox.Show(String.Format("Unable to communicate with the device at SPI Address {0}.", cbChipAddress.Items(cbChipAddress.SelectedIndex)) & vbCrLf & "Please make sure the USB Interface board and power supplies are connected and enabled.", "Device Communication Error", MessageBoxButtons.OK, MessageBoxIcon.Hand)
                    End Using
                    Exit Sub
                End If
                ' Reached only after OpenBoard and a passing SpiWriteReadTest.
                setControlsWithDeviceValues()
            End If
        Catch ex As Exception
            ' Same error handling as the read-modify-write handler: the inner message is
            ' preferred, logged by chip address, shown, then the GUI is reset.
            If Not IsNothing(ex.InnerException) Then
                logBitFieldObj.AddAddressedLogEntry(Convert.ToInt32(cbChipAddress.Items(cbChipAddress.SelectedIndex)), logBitFieldObj.RemoveTextUpToColon(ex.InnerException.Message))
                Using New CenteredMessageBox(Me)
                    MessageBox.Show("Exception in writing hardware" & vbCrLf & ex.InnerException.Message)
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
    End Sub

    Private Sub SyncDutOnSpiAddrChangeMenuItem_Click(sender As Object, e As EventArgs) Handles SyncDutOnSpiAddrChangeMenuItem.Click
        Try
            ' Hardware is checked only when the option is being turned on. Turning it off needs no
            ' device access and skips the whole block.
            If Not IsNothing(dut) AndAlso SyncDutOnSpiAddrChangeMenuItem.Checked Then
                OpenBoard(Nothing)
                If Not dut.SpiWriteReadTest() Then
                    ' The check is cleared before the message box appears, so the menu already
                    ' shows the option off while the error is displayed.
                    SyncDutOnSpiAddrChangeMenuItem.Checked = False
                    Using New CenteredMessageBox(Me)
                        MessageBox.Show(String.Format("Unable to communicate with the device at SPI Address {0}.", cbChipAddress.Items(cbChipAddress.SelectedIndex)) & vbCrLf & "Please make sure the USB Interface board and power supplies are connected and enabled.", "Device Communication Error", MessageBoxButtons.OK, MessageBoxIcon.Hand)
                    End Using
                End If
            End If
        Catch ex As Exception
            ' Same error handling as the other menu handlers, keyed to the selected chip address.
            If Not IsNothing(ex.InnerException) Then
                logBitFieldObj.AddAddressedLogEntry(Convert.ToInt32(cbChipAddress.Items(cbChipAddress.SelectedIndex)), logBitFieldObj.RemoveTextUpToColon(ex.InnerException.Message))
                Using New CenteredMessageBox(Me)
                    MessageBox.Show("Exception in writing hardware" & vbCrLf & ex.InnerException.Message)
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
    End Sub

    '********************************************************************************************
    '    Device management GUI event handlers below here
    '********************************************************************************************

    Private Sub cbAdapterSerialNumbers_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbAdapterSerialNumbers.SelectedIndexChanged
        ' Selection changes are ignored until GUI_DISPLAYED is set.
        If GUI_DISPLAYED Then
            If Not IsNothing(dut) AndAlso dut.IsOpen Then
                ' Closes the connection to the previously chosen adapter, and only when one is
                ' open.
                dut.Close()
            End If
            ' Set even when dut is Nothing or was already closed, so the newly selected adapter is
            ' always marked as needing SPI configuration.
            needsSpiConfiguration = True
        End If
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Components are disposed only when disposing is True, meaning Dispose was called
            ' explicitly. When disposing is False, only the base class cleanup runs.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Placed in Finally so the base form is disposed even if components.Dispose throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
