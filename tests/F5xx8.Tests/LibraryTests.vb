Public Class LibraryTests

    <Fact>
    Public Sub FieldPropertyWritesItsRegisterAndReadsBack()
        Dim dut = OpenDevice(New Global.F5xx8_DLL.F5xx8())
        Assert.True(dut.IsOpen)
        dut.V1_EN = 1
        dut.V2_EN = 0
        dut.V3_EN = 1
        ' The getter reads the register back from the chip.
        Assert.Equal(CUShort(1), dut.V1_EN)
        Assert.Equal(CUShort(0), dut.V2_EN)
        Assert.Equal(CUShort(1), dut.V3_EN)
        dut.Close()
    End Sub

    <Fact>
    Public Sub EveryConstructorGivesAddressesAndMasks()
        Dim channelA, channelB As New F5xx8_DLL.MilaTia.FTDI_BOARD_CONFIGURATION()
        For Each dut As Global.F5xx8_DLL.F5xx8 In {New Global.F5xx8_DLL.F5xx8(), New Global.F5xx8_DLL.F5xx8(channelA, channelB), New Global.F5xx8_DLL.F6506()}
            Assert.Equal(CUInt(14), CUInt(dut.getPropertyValue("REG_ADC_CLK_CTRL_ADDR")))
            Assert.Equal(CUInt(127), CUInt(dut.getPropertyValue("REG_DATA_ADC_32_ADDR")))
            Assert.Equal(&HBFFUI, CUInt(dut.getPropertyValue("REG_CTRL_CFG_READ_COMP_MASK")))
            Assert.Equal(&HFFFFUI, CUInt(dut.getPropertyValue("REG_VLUT_READ_COMP_MASK")))
        Next
    End Sub

End Class
