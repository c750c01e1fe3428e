''' <summary>
''' Drives the device library directly, without the form: each test opens a device object through
''' OpenDevice, works with registers or lookup tables and closes it again. The checks cover field
''' properties that read back from the chip, address and mask constants shared by every constructor,
''' multi-word writes that fill consecutive registers, a table entry that differs in the other
''' polarisation, detection of the part at address zero, and a closed board that returns 0 without
''' raising RegisterRead.
''' </summary>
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
        ' The default constructor, the two-channel one with fresh board configurations, and F6506
        ' all report the same address and mask constants.
        For Each dut As Global.F5xx8_DLL.F5xx8 In {New Global.F5xx8_DLL.F5xx8(), New Global.F5xx8_DLL.F5xx8(channelA, channelB), New Global.F5xx8_DLL.F6506()}
            Assert.Equal(CUInt(14), CUInt(dut.getPropertyValue("REG_ADC_CLK_CTRL_ADDR")))
            Assert.Equal(CUInt(127), CUInt(dut.getPropertyValue("REG_DATA_ADC_32_ADDR")))
            Assert.Equal(&HBFFUI, CUInt(dut.getPropertyValue("REG_CTRL_CFG_READ_COMP_MASK")))
            Assert.Equal(&HFFFFUI, CUInt(dut.getPropertyValue("REG_VLUT_READ_COMP_MASK")))
        Next
    End Sub

    <Fact>
    Public Sub MultiWordWriteAndReadAutoIncrement()
        Dim dut = OpenDevice(New Global.F5xx8_DLL.F5xx8())
        dut.WriteRegister(&H20UI, New UInt32() {&H1234UI, &H5678UI, &H9ABCUI})
        ' Three words written from 0x20 come back from 0x20, 0x21 and 0x22 through one three-word
        ' read.
        Assert.Equal(New UInt32() {&H1234UI, &H5678UI, &H9ABCUI}, dut.ReadRegister(&H20UI, 3UI))
        ' The global frame has no chip address byte: the words follow the register byte.
        dut.WriteRegisterGlobal(&H24UI, New UInt32() {&H1357UI, &H2468UI})
        Assert.Equal(New UInt32() {&H1357UI, &H2468UI}, dut.ReadRegister(&H24UI, 2UI))
        dut.Close()
    End Sub

    <Fact>
    Public Sub LutEntryWrittenLocallyReadsBack()
        Dim dut = OpenDevice(New Global.F5xx8_DLL.F5xx8())
        Dim entry As New LutEntry With {.phaseValue = 11, .gainValue = 22}
        dut.WriteLutLocal(&H2A5UI, CByte(2), LUT_SELECT.HORIZONTAL_LUT, entry, CByte(255))
        Dim back = dut.ReadLocalLut_Struct(&H2A5UI, CByte(2), LUT_SELECT.HORIZONTAL_LUT, CByte(255))
        Assert.Equal(CByte(11), back.phaseValue)
        Assert.Equal(CByte(22), back.gainValue)
        ' The other polarisation of the same entry is a different table.
        Assert.NotEqual(CByte(22), dut.ReadLocalLut_Struct(&H2A5UI, CByte(2), LUT_SELECT.VERTICAL_LUT, CByte(255)).gainValue)
        dut.Close()
    End Sub

    <Fact>
    Public Sub AutoDetectFindsThePartAtAddressZero()
        Dim dut = OpenDevice(New Global.F5xx8_DLL.F5xxx_Generic())
        Dim addresses() As Byte = {}
        Assert.Equal(DEVICE.F5268_2P5, dut.AutoDetectDevice(addresses))
        ' addresses goes in empty and comes back holding 0, so AutoDetectDevice fills it through a
        ' by-reference parameter.
        Assert.Equal(New Byte() {0}, addresses)
        dut.Close()
    End Sub

    <Fact>
    Public Sub ClosedBoardReadsZeroAndRaisesNoEvent()
        Dim dut = OpenDevice(New Global.F5xx8_DLL.F5xx8())
        dut.WriteRegister(&H21UI, &H55UI)
        dut.Close()
        Dim raised As Boolean = False
        AddHandler dut.RegisterRead, Sub(sender, address, value) raised = True
        ' After Close the read returns 0, not the 0x55 written, and the handler added afterwards
        ' is never called.
        Assert.Equal(0UI, dut.ReadRegister(&H21UI))
        Assert.False(raised)
        ' A generic device that was never opened detects no part.
        Assert.Equal(DEVICE.UNKNOWN, New Global.F5xx8_DLL.F5xxx_Generic().AutoDetectDevice(New Byte() {}))
    End Sub

End Class
