Imports F5xx8_DLL.MilaTia

''' <summary>
''' Opens a device on the adapter stand-in the way Form1.OpenBoard does: the first listed
''' serial number with "A" and "B" for the two channels of the adapter.
''' </summary>
Public Module Board
    Public Function OpenDevice(Of T As Global.F5xx8_DLL.F5xx8)(dut As T) As T
        Dim serial As String = dut.GetSerialNumberArrayConfiguredDeviceType()(0)
        Dim channelA As New FTDI_BOARD_CONFIGURATION()
        Dim channelB As New FTDI_BOARD_CONFIGURATION()
        channelA.FT_SPECIFY_SERIAL_NUMBER = True
        channelA.FT_DESIRED_SERIAL = serial + "A"
        channelA.FT_MODEL = Global.F5xx8_DLL.FTD2XX.FTDI.FT_DEVICE.FT_DEVICE_2232H
        channelA.FT_DESCRIPTION = CALTERO.FT_ZALNORIA_4_CHIP_UWB_BOARD
        channelB.FT_SPECIFY_SERIAL_NUMBER = True
        channelB.FT_DESIRED_SERIAL = serial + "B"
        channelB.FT_MODEL = Global.F5xx8_DLL.FTD2XX.FTDI.FT_DEVICE.FT_DEVICE_2232H
        channelB.FT_DESCRIPTION = CALTERO.FT_ZALNORIA_4_CHIP_UWB_BOARD
        dut.Open(channelA, channelB, True)
        Return dut
    End Function
End Module
