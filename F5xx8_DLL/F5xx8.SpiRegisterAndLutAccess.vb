Option Explicit On
Option Compare Binary

Imports System
Imports System.Reflection
Imports System.Threading


''' <summary>
''' Class/subclass will contain the functions to access the hardware register of models F5288 and F5268.  Also contained in this class/subclass other helper functions
''' are provided for users to use in their applications.  These function may include access to hardware level in one IC
''' or through the FTDI chip.  The FTDI interface helper is provided in the subclass called ftdi_spi.  
''' </summary>
''' 
Partial Public Class F5xx8

#Region "IC Configuration"

    Implements System.ComponentModel.INotifyPropertyChanged

    ' ReadFrequencyMhz & WriteFrequencyMHz replace the ClockFrequencyMHz variable so that when you change the mFionaClass.ClockFrequencyMHz for
    ' reading back a writing it will not toggle a lot 
#End Region

#Region "Property Properties"

#End Region

#Region "Actual Hardware registers"

    '''<HardwareRegister>
    '''<Registers>0x00 - 0x7F</Registers>
    '''<Access>Read Write</Access>
    ''' <summary>
    ''' Writes a set of written data into the specified register of the F5288 32-Ch LNA.
    ''' If device address specified is not 255 (0xFF), the write operation reaches all devices with matching address.  (Broadcast Operation)
    ''' </summary>
    ''' <param name="registerAddress"></param>
    ''' <param name="values"></param>
    ''' <param name="ChipAddress"></param>
    ''' <remarks>
    ''' NOTES:
    ''' <para>  </para>
    ''' <para>  </para>
    ''' <para>  <c>Addressing and Commands</c></para>
    ''' <para> This is commonly known as 0x20 Modify Current address with Device Address.  This procedure first locates the
    ''' chip and writes data into the subsequent registers.</para>
    ''' 
    ''' <para>    <code>[Bit  0]    START Bit         '0' If it is a continuing command. '1' If it is initiating new command</code></para>
    ''' <para>    <code>[Bit1-2]    COMMAND</code></para>
    ''' <para>             <code>0x0 = Modify Current address with Device Address - use when ChipAddress 0-254 </code></para>
    ''' <para>             <code>0x2 = Modify Current address (Global)<="######### PROBABLY NOT WORKING CURRENTLY"</code></para>
    ''' <para>    <code>[Bit 3]     If using COMMAND = 0x0 Modify Current address with Device Address - modify subarray 1=rf_load enabled, 0=no rf_load</code></para>
    ''' <para>             <code>If using COMMAND = 0x2 Modify Current address (Global) - modify 1=rf_load enabled, 0=no rf_load</code></para>
    ''' <para>    <code>[Bit 4-7]   </code></para>
    ''' <para>             <code>If using COMMAND = 0x0 Modify Current address with Device Address - ChipAddress=0-254 (or 255=global mode)</code></para>
    ''' <para>             <code>If using COMMAND = 0x2 Modify Current address (Global) - subarray 1-3</code></para>
    '''</remarks>

    Overridable Sub WriteRegister(ByVal registerAddress As UInt32, ByVal value As UInt32,
                        Optional ByVal rfLoad As RF_LOAD = RF_LOAD.REGISTER_IMMEDIATE,
                        Optional ByVal ChipAddress As Byte = &HFF)
        WriteRegister(registerAddress, New UInt32() {value}, rfLoad, ChipAddress)
    End Sub

    Overridable Sub WriteRegister(ByVal registerAddress As UInt32, ByVal values() As UInt32,
                        Optional ByVal rfLoad As RF_LOAD = RF_LOAD.REGISTER_IMMEDIATE,
                        Optional ByVal ChipAddress As Byte = &HFF)

        ' For any chip with a register that needs writing on the chip must be specified with ChipAddress<>255
        ' Multiple chip should not be accessed at once when writing data with readback - attempts to write on multiple chips gets readback verified
        ' on the first chip with the correct signature.  This sub forces write operations only on ChipAddress<>255.
        If ChipAddress = 255 Then
            ' The 255 default becomes the instance chip address. After the 7-bit mask, the address
            ' byte is therefore always a single address in 0..127.
            ChipAddress = Me.ChipAddress
        End If

        If IoInterface.IsOpen Then
            ' The upper bound is 2n+2, so the buffer holds command, chip address and register
            ' bytes plus two bytes per value: 2 values give 7 bytes. The command byte is 0x20 with
            ' bit 0 of rfLoad moved to bit 3, so rfLoad 1 gives 0x28.
            Dim sendBufferLength As Integer = 3 + ((2 * values.Length) - 1)
            Dim sendBuffer(sendBufferLength) As Byte

            ' START = 1
            ' COMMAND="0.5 & subarray modifier" = 001
            ' ModifySubArray=rf_load enabled (0=disabled)
            '   Addr: [6:0]
            '   Addr[ 7:0 ]    = 9 bits = [ALEN[6:0] = register_address]  [7] = chip addres bit 7 = 0)
            sendBuffer(0) = CByte(&H20 Or ((rfLoad And 1) << 3))
            ' Only the low 7 bits are sent, so an address of 200 goes out as 72.
            sendBuffer(1) = CByte(ChipAddress And &H7FS)
            ' Register addresses wrap into 0x00..0x7F, so 0x85 would write register 0x05.
            sendBuffer(2) = CByte(registerAddress And &H7FUS)

            '   DATA: [9:0], first data byte [MSB], second data byte [LSB]
            ' DATkA[15:0]    = 16 bits = [DTLEN[9:0] = write_data  - format is MSB then LSB
            ' 
            Dim i As Integer = 0
            Dim k As Integer = 3
            For i = 0 To values.Length - 1
                ' Each value is sent high byte first and only its low 16 bits are kept: 0x1A5 goes
                ' out as 0x01, 0xA5.
                sendBuffer(k) = CByte((values(i) And &HFF00US) >> 8)
                sendBuffer(k + 1) = CByte(values(i) And &HFFUS)
                k = k + 2
            Next

            Dim readbackMismatch As Boolean = False
            Dim receiveBuffer(sendBufferLength) As UInt32
            Dim i_write As Integer = 0

            ' Up to five write attempts. Without readback, the first write leaves the loop. With
            ' readback on, a write that reads back leaves it; a mismatch sends the frame again.
            For i_write = 1 To 5
                '  The command doesn't work if the write clock frequency is a different than the read clock frequency
                If pvt_ClockFrequencyMHz <> pvt_WriteFrequencyMHz Then
                    ' The clock is reprogrammed only when the current setting differs from the
                    ' write frequency. Back-to-back writes skip the change, but a write after a
                    ' read pays for it.
                    ClockFrequencyMHz = pvt_WriteFrequencyMHz
                End If

                IoInterface.WriteSpiBytes(sendBuffer, sendBuffer.Length, ChipSelect, True, FT_MPSSE_WR_BYTES_CMD_FALLING_CLOCK_EDGE_WITH_READ_MSB_FIRST)

                For i = 0 To values.Length - 1
                    ' RegisterWritten fires once per value on every attempt, with the address
                    ' advanced by the value's index. Listeners can therefore see the same write
                    ' several times.
                    RaiseEvent RegisterWritten(Me, (registerAddress + i), values(i))
                Next

                If READBACK_EVERY_WRITE Then
                    ' ReadRegister throws if its header check fails five times, and that exception
                    ' ends this write.
                    receiveBuffer = Me.ReadRegister(registerAddress, values.Length, ChipAddress)
                    For i = 0 To values.Length - 1
                        If values(i) = receiveBuffer(i) Then
                            Exit For
                        Else
                            receiveBuffer = Me.ReadRegister(registerAddress, values.Length, ChipAddress)

                            If values(i) <> receiveBuffer(i) Then
                                readbackMismatch = True
                                Exit For
                            Else
                                readbackMismatch = False
                                Exit For
                            End If

                        End If
                    Next
                    If Not readbackMismatch Then Exit For
                Else
                    Exit For
                End If
            Next

            If READBACK_EVERY_WRITE Then
                ' i_write is 6 here whenever all attempts ran. Whether it throws depends only on
                ' the last comparison that set readbackMismatch.
                If i_write > 5 Then
                    If readbackMismatch Then ' Report errors, if any, occured during write & readback
                        RaiseEvent RegisterWriteError(Me, registerAddress + i)
                        Throw New Exception(String.Format("F5xx8_300.vb:  Readback error on register address 0x{0:X2}.  Wrote 0x{1:X3} Read 0x{2:X3}.", registerAddress + i, values(i), receiveBuffer(i)))
                    End If
                End If
            End If
        End If
    End Sub

    ''' <HardwareRegister>
    ''' <Registers>0x5D,0x5E,0x5B,0x5F,0x68&mdash;0x7B</Registers>
    ''' <Access>Read Write</Access>
    ''' <summary>
    ''' Writes a set of written data into the specified register of the F5xx8 32-Ch HiV Amp.
    ''' (Broadcast Operation)
    ''' </summary>
    ''' <param name="registerAddress"></param>
    ''' <param name="value">The command doesn't work if rf_load=1.</param>
    ''' <param name="rfLoad"></param>
    ''' <remarks>
    ''' <para>In global mode (ie, writting to a register defined as Global or Write Once in the user manual), bit 3 of the 
    ''' command is used to select which subarray of HV devices to write to.  In this case, there are only 2 HV devices
    ''' so there are only 2 bits - 00 for both HV devices.  The 2 HV devices share a single chip enable.</para>
    ''' <para>When doing the SCK/CE/DATA timing, it appears in the Global Write mode that CE must be held for every 8 bits
    ''' but is not returned to idle during the command (unlike when there are chip addresses).  See comments in line below
    ''' for more info.</para>
    ''' </remarks>

    Overridable Sub WriteRegisterGlobal(ByVal registerAddress As UInt32, ByVal value As UInt32,
                                Optional ByVal rfLoad As RF_LOAD = RF_LOAD.REGISTER_IMMEDIATE,
                                Optional ByVal subArrayEnable As SUBARRAY_MODE = SUBARRAY_MODE.GLOBAL_MODE,
                                Optional ByVal subArrayIndex As Byte = 0)
        If IoInterface.IsOpen Then
            ' Four bytes: command, register, data high, data low, with no chip address byte. The
            ' command is 0x60 with rfLoad bit 0 in bit 4, subArrayEnable bit 0 in bit 3 and
            ' subArrayIndex in bits 2..0. rfLoad 1, enable 1 and index 2 give 0x7A; an index above
            ' 7 wraps.
            Dim sendBuffer(3) As Byte

            ' START = 1
            ' COMMAND="0.5 & subarray modifier" = 011=0x3
            ' ModifySubArray=0 (only 1 sub array here)
            '   Addr: [6:0]
            ' SUBADDR[ 2:0] = 3 bits = [SubArray]
            ' ADDR0[3:0] = 4 bits = [ rf load + 3 MSB of register address]
            '   
            ' Register Address: ALEN[6:0] -register_address 
            '   Addr[ 7:0 ]    = 9 bits = [ALEN[6:0] = register_address]  [6] = chip addres bit 7 = 0)
            sendBuffer(0) = CByte(&H60 Or ((rfLoad And 1) << 4) Or ((subArrayEnable And 1) << 3) Or (subArrayIndex And 7))
            sendBuffer(1) = CByte(registerAddress And &H7FUS)
            sendBuffer(2) = CByte((value And &HFF00US) >> 8)
            sendBuffer(3) = CByte(value And &HFFUS)

            If pvt_ClockFrequencyMHz <> pvt_WriteFrequencyMHz Then
                ClockFrequencyMHz = pvt_WriteFrequencyMHz
            End If

            ' The timing for this is a little funny.  Since this is on local devices, the chip select for the Fiona is LOW and stays low for all the 
            ' data associated with this command.  However, there is no commmand where the chip selects are raised between widdle writes.
            ' To SCK timing is the same (high 8 bits then low 8 bits) but the chip select stay dropped for every 8 bits - it is just do
            ' not rissed during the command.
            IoInterface.WriteSpiBytes(sendBuffer, sendBuffer.Length, ChipSelect, True, FT_MPSSE_WR_BYTES_CMD_FALLING_CLOCK_EDGE_WITH_READ_MSB_FIRST)

            ' Global writes are never read back. The event reports the value sent, not a value
            ' confirmed on a chip.
            RaiseEvent RegisterWritten(Me, registerAddress, value)
        End If
    End Sub

    ''' <HardwareRegister>
    ''' <Registers>0x5D,0x5E,0x5B,0x5F,0x68&mdash;0x7B</Registers>
    ''' <Access>Read Write</Access>
    ''' <summary>
    ''' Writes a set of written data into the specified register of the F5xx8 32-Ch HiV Amp.
    ''' </summary>
    ''' <param name="registerAddress"></param>
    ''' <param name="values"></param>
    ''' <param name="rfLoad"></param>
    ''' <remarks>
    ''' <para>In global mode (ie, writting to a register defined as Global or Write Once in the user manual), bit 3 of the 
    ''' command is used to select which subarray of HV devices to write to.  In this case, there are only 2 HV devices
    ''' so there are only 2 bits - 00 for both HV devices.  The 2 HV devices share a single chip enable.</para>
    ''' <para>When doing the SCK/CE/DATA timing, it appears in the Global Write mode that CE must be held for every 8 bits
    ''' but is not returned to idle during the command (unlike when there are chip addresses).  See comments in line below
    ''' for more info.</para>
    ''' </remarks>
    Overridable Sub WriteRegisterGlobal(ByVal registerAddress As UInt32, ByVal values() As UInt32,
                                        Optional ByVal rfLoad As RF_LOAD = RF_LOAD.REGISTER_IMMEDIATE,
                                        Optional ByVal subArrayEnable As SUBARRAY_MODE = SUBARRAY_MODE.GLOBAL_MODE,
                                        Optional ByVal subArrayIndex As Byte = 0)
        If ChipAddress = 255 Then
            ChipAddress = ChipAddress
        End If

        If IoInterface.IsOpen Then
            ' The length is 2n+2, as in the single-value write: with no chip address byte, the
            ' values go out high byte first from index 2.
            Dim sendBuffer(2 + ((2 * values.Length) - 1)) As Byte

            ' START = 1
            ' COMMAND="0.5 & subarray modifier" = 011=0x3
            ' ModifySubArray=0 (only 1 sub array here)
            '   Addr: [6:0]
            ' SUBADDR[ 2:0] = 3 bits = [SubArray]
            ' ADDR0[3:0] = 4 bits = [ rf load + 3 MSB of register address]
            '   
            ' Register Address: ALEN[6:0] -register_address 
            '   Addr[ 7:0 ]    = 9 bits = [ALEN[6:0] = register_address]  [6] = chip addres bit 7 = 0)
            sendBuffer(0) = CByte(&H60 Or ((rfLoad And 1) << 4) Or ((subArrayEnable And 1) << 3) Or (subArrayIndex And 7))
            sendBuffer(1) = CByte(registerAddress And &H7FUS)

            Dim i As Integer = 0
            Dim k As Integer = 2
            For i = 0 To values.Length - 1
                sendBuffer(k) = CByte((values(i) And &HFF00US) >> 8)
                sendBuffer(k + 1) = CByte(values(i) And &HFFUS)
                k = k + 2
            Next

            If pvt_ClockFrequencyMHz <> pvt_WriteFrequencyMHz Then
                ClockFrequencyMHz = pvt_WriteFrequencyMHz
            End If


            ' The timing for this is a little funny.  Since this is on local devices, the chip select for the Fiona is LOW and stays low for all the 
            ' data associated with this command.  However, there is no commmand where the chip selects are raised between widdle writes.
            ' To SCK timing is the same (high 8 bits then low 8 bits) but the chip select stay dropped for every 8 bits - it is just do
            ' not rissed during the command.
            IoInterface.WriteSpiBytes(sendBuffer, sendBuffer.Length, ChipSelect, True, FT_MPSSE_WR_BYTES_CMD_FALLING_CLOCK_EDGE_WITH_READ_MSB_FIRST)

            For i = 0 To values.Length - 1
                ' The event fires once per value, with the address advanced by the value's index.
                RaiseEvent RegisterWritten(Me, registerAddress + i, values(i))
            Next

        End If
    End Sub
    ''' <HardwareRegister>
    ''' <Registers>0x00 - 0x7F</Registers>
    ''' <Access>Read Write</Access>
    ''' <summary>
    ''' Reads data from the specified register of the F65xxB.  If the digital interface of the board is in the glitter mode
    ''' and the ChipAddress was specified, it is only effective when the ChipAddress matches with the device address programmed in the device.
    ''' </summary>
    ''' <param name="registerAddress"></param>
    ''' <param name="ChipAddress"></param>
    ''' <returns></returns>
    ''' <remarks>
    ''' NOTES:
    ''' COMMANDS AND ADDRESSING:
    ''' <para>  </para>
    ''' <para>  </para>
    ''' <para>  <c>Commands and Addressing: Read Current Address</c></para>
    ''' <para> This is commonly known as 0x60 Read Current address.  It is used to read subsequent registers.  Here we do the
    ''' initial read ACTIVATION of COMMAND=0x60 Read Current Address for Read Command=x01</para>
    ''' 
    ''' <para>    <code>[Bit  0]    START Bit         '0' If it is a continuing command. '1' If it is initiating new command</code></para>
    ''' <para>    <code>[Bit1-2]    COMMAND="3" 1,1 for read command initiated by 0x40</code></para>
    ''' <para>    <code>[Bit 3]     rf_load enbled = 1,0 for default here</code></para>
    ''' <para>    <code>[Bit 4-7]   ChipAddress=0-254 (or 255=global mode)</code></para>
    ''' 
    ''' <para></para>
    ''' <para>Readback=First byte 0x00 followed by Readback byte representing Chip Adfdress 0-254.  Only the Chip that matches
    ''' the ChipAddress should talk back once there is an appropriate READ ENABLE command. The readback is not a sign extention, very
    ''' first bit is 0 followed by 8 bits Chip Address - 255 when read back is a floating line so we read back 0 for 255 ChipAddress.
    ''' </para>
    ''' <para></para>
    ''' <para>Need to find out a good way to tell if Chip is floating at address 0 with read back or no chip at all present.  This 
    ''' software is written so that if chip is not returning a  0..254 for the chip address back it will think there is no chip present.  
    ''' If you have chip at address 0 it should work.  Read back of 0x00 and 0xFF from ChipAddress and CommandRegister indicating that 
    ''' we should try the read again.</para>
    ''' 
    ''' </remarks>
    Overridable Function ReadRegister(ByVal registerAddress As UInt32, Optional ByVal ChipAddress As Byte = &HFF) As UInt32

        If ChipAddress = 255 Then
            ChipAddress = Me.ChipAddress
        End If

        ' A closed port returns 0 without raising RegisterRead. Callers cannot tell this apart
        ' from a register that holds 0.
        If IoInterface.IsOpen = False Then
            Return 0UI
        End If

        ' For miltiple bytes: Buffer new bytes(number of bytes - 1) ' 1, 2, or 3 more bytes - Assumed to be a 0 length array of UInt32
        Dim outBuffer(4) As Byte ' count=CR&AddressRB

        ' &H60 And &H1 evaluates to 0, so the command byte sent for a register read is 0x00. Bytes
        ' 3 and 4 stay zero and only supply clocks for the two reply bytes.
        outBuffer(0) = CByte(&H60 And &H1)      ' read command & the inital 0 added for Write command & 1 1 bits for the actual conmmand initter
        outBuffer(1) = CByte(ChipAddress And &H7FS)

        outBuffer(2) = CByte(registerAddress And &H7FUS)
        Dim inBuffer As Byte() = Nothing

        Dim IncorrectData As Boolean = False
        Dim testIndex As Integer

        '########################################################################################################################################
        ' START MUX Hold
        '########################################################################################################################################
        ' NOTE, the data sheet shows a 0 followed by the command.  This is not what is happening.   Need to only read 3 total bytes for this 
        '   command 
        ' For now, we are going to ignore the byte returned (0x00 most likely or 0xFF probably if nothing is connected)
        ' Next bytes returned are 0x00 followed by the Chip Address if a chip address is specified as a 0 to 254.  If no chip is connected to the ChipAddress, you get 0xFF back
        For testIndex = 1 To 100
            ' Reads use their own frequency, switched here on every attempt if a write changed it
            ' in between.
            If pvt_ClockFrequencyMHz <> pvt_ReadFrequencyMHz Then
                ClockFrequencyMHz = pvt_ReadFrequencyMHz
            End If

            ' A transfer is accepted only when each of the first three returned bytes is 0x00 or
            ' 0xFF. Bytes 3 and 4 are not checked, so a reply that is all 0xFF passes and decodes
            ' as 0xFFFF.
            inBuffer = IoInterface.WriteSpiBytesWithReadback(outBuffer,
                                                             outBuffer.Length,
                                                             ChipSelect,
                                                             FtdiMpsseSpi.SpiReadMode.FOUR_WIRE,
                                                             FtdiMpsseSpi.SpiReadBufferBit.AC0,
                                                             1,
                                                             FtdiMpsseSpi.SpiActiveReadBufferState.READ_ACTIVE_HIGH)
            ' inBuffer(0:1) should be all zeros padded at the step cycle (both lsb padded) 
            ' inBuffer(2) should be first data byte from ChipAddress- & 254 means zero OR &W255 as well
            ' inBuffer(3:4) will be output register bits lsb padded - 2nd byte should be upper register
            If (inBuffer(0) = 0 Or inBuffer(0) = 255) AndAlso
                (inBuffer(1) = 0 Or inBuffer(1) = 255) AndAlso
          (inBuffer(2) = 0 Or inBuffer(2) = 255) Then   ' if two of the first four read back bytes are 0 or all two and the chip address is 254 max (255 is nothing attache)
                IncorrectData = False
                Exit For
            End If
            IncorrectData = True
            Thread.Sleep(20)
            ' A rejected read reconfigures the port and retries after 20 ms. With 100 tries, the
            ' sleeps alone add up to 2 s before the exception is thrown.
            ConfigurePort()
        Next testIndex
        If IncorrectData Then
            RaiseEvent RegisterReadError(Me, registerAddress)
            Throw New Exception("Unable to read from the F5xx8_300")
        End If

        ' Byte 3 is the high byte and byte 4 the low byte: 0x01 then 0xA5 gives 0x01A5.
        Dim mRegData As UInt32 = ((CType(inBuffer(3), System.UInt32) << 8) Or (CType(inBuffer(4), System.UInt32)))
        ' The event fires only after the header check has passed.
        RaiseEvent RegisterRead(Me, registerAddress, mRegData)

        ReadRegister = mRegData
    End Function

    Overridable Function ReadRegister(ByVal registerAddress As UInt32, ByVal registerReadCount As UInt32, Optional ByVal ChipAddress As Byte = &HFF) As UInt32()

        If ChipAddress = 255 Then
            ChipAddress = Me.ChipAddress
        End If

        Dim mReadData(registerReadCount - 1) As UInt32

        If IoInterface.IsOpen = False Then
            ' A closed port returns registerReadCount zeros and raises no exception.
            Return mReadData
        End If

        ' For miltiple bytes: Buffer new bytes(number of bytes - 1) ' 1, 2, or 3 more bytes - Assumed to be a 0 length array of UInt32
        Dim outBuffer((3 + ((2 * registerReadCount) - 1))) As Byte ' count=CR&AddressRB

        ' As in the single read, the command byte evaluates to 0x00. Every byte after the three
        ' header bytes is zero and only clocks out the reply, two bytes per register.
        outBuffer(0) = CByte(&H60 And &H1)      ' read command & the inital 0 added for Write command & 1 1 bits for the actual conmmand initter
        outBuffer(1) = CByte(ChipAddress And &H7FS)

        outBuffer(2) = CByte(registerAddress And &H7FUS)
        Dim inBuffer As Byte() = Nothing

        Dim IncorrectData As Boolean = False
        Dim testIndex As Integer

        '########################################################################################################################################
        ' START MUX Hold
        '########################################################################################################################################
        For testIndex = 1 To 5
            If pvt_ClockFrequencyMHz <> pvt_ReadFrequencyMHz Then
                ClockFrequencyMHz = pvt_ReadFrequencyMHz
            End If

            inBuffer = IoInterface.WriteSpiBytesWithReadback(outBuffer,
                                                             outBuffer.Length,
                                                             ChipSelect,
                                                             FtdiMpsseSpi.SpiReadMode.FOUR_WIRE,
                                                             FtdiMpsseSpi.SpiReadBufferBit.AC0,
                                                             1,
                                                             FtdiMpsseSpi.SpiActiveReadBufferState.READ_ACTIVE_HIGH)

            If (inBuffer(0) = 0 Or inBuffer(0) = 255) AndAlso
                (inBuffer(1) = 0 Or inBuffer(1) = 255) AndAlso
          (inBuffer(2) = 0 Or inBuffer(2) = 255) Then   ' if two of the first four read back bytes are 0 or all two and the chip address is 254 max (255 is nothing attache)
                IncorrectData = False
                Exit For
            End If
            IncorrectData = True
            Thread.Sleep(20)
            ' This overload allows only five tries, against 100 in the single-register read, so
            ' about 100 ms of sleeps pass before it throws.
            ConfigurePort()
        Next testIndex
        If IncorrectData Then
            RaiseEvent RegisterReadError(Me, registerAddress)
            Throw New Exception("Unable to read from the F65xxB")
        End If

        ' For multiple bytes:
        Dim j As Integer = -1

        ' Words start at byte 3, two bytes each, high byte first. For two registers the 7-byte
        ' reply gives pairs (3,4) and (5,6). RegisterRead is raised for each word.
        For i As Integer = 3 To inBuffer.Length - 1 Step 2
            j = j + 1
            mReadData(j) = ((CType(inBuffer(i), System.UInt32) << 8) Or (CType(inBuffer(i + 1), System.UInt32)))
            RaiseEvent RegisterRead(Me, registerAddress + j, mReadData(j))

        Next i

        ReadRegister = mReadData
    End Function

#End Region

#Region "F5xx8 LNA and HiV like LookUp Table (LUT)"

    '''<summary>
    '''Write local LUT channel with specified phase and gain values (raw register bit values), for LNA models or
    '''write local LUT channel with specified amplitude and phase values (voltage and degrees), for HiV models.
    '''</summary>
    '''<param name="lutAddress">Register address for the specified LUT.  Valid range is 0x000 to 0x3ff.</param>
    '''<param name="lutChannel">Channel index.  Valid integer range is 0 to 3.</param>
    '''<param name="lutSelectHV">HV sub-array if 1, LNA if 0</param>
    ''' <param name="phaseValue">Register bit values (If units are "code", the valid range is 0 to 255), (If units are "voltage", the valid range for HiV or LNA amplitude values is </param>
    ''' <param name="gainValue">Register bit values (If units are "code", the valid range is 0 to 255), (If units are "voltage", the valid range for HiV or LNA amplitude values is </param>
    ''' <param name="ChipAddress"></param>
    ''' <remarks>
    ''' Even though their is a read after every write, the write readback is commented out for now - There is issue with incorrect data.
    ''' </remarks>
    Overridable Sub WriteLutLocal(ByVal lutAddress As UInt32, ByVal lutChannel As Byte, ByVal lutSelectHV As LUT_SELECT,
                         ByVal phaseValue As Byte, ByVal gainValue As Byte,
                         Optional ByVal ChipAddress As Byte = &HFF)

        ' If using a write on chipaddress() is less than 255 and does not match the chip address on the chip, it is ignored - it will 
        ' only write on the chip addres of the local chip if the ChipAddress()<255 and mataches the address on the chip.
        If ChipAddress = 255 Then
            ' 255 selects the instance chip address, so a local LUT write always carries one
            ' address in 0..127.
            ChipAddress = Me.ChipAddress
        End If

        If IoInterface.IsOpen = False Then
            Exit Sub
        End If

        ' For miltiple bytes: Buffer new bytes(number of bytes - 1) ' 1, 2, or 3 more bytes - Assumed to be a 0 length array of UInt32
        Dim outBuffer(4) As Byte ' count=CR&AddressRB

        ' The command is 0xC0 with the channel in bits 4..3, the HV select in bit 2 and LUT
        ' address bits 9..8 in bits 1..0. The low eight address bits go in byte 2. Channel 2, HV 1
        ' and address 0x2A5 give 0xD6 then 0xA5. Channels above 3 and addresses above 0x3FF wrap.
        outBuffer(0) = CByte(&HC0 Or ((lutChannel And &H3S) << 3) Or ((lutSelectHV And &H1S) << 2) Or ((lutAddress And &H300US) >> 8))
        outBuffer(1) = CByte(ChipAddress And &H7FS)
        outBuffer(2) = CByte(lutAddress And &HFFUS)

        ' Phase goes before gain. ReadLocalLut_Struct reads them back from the same positions,
        ' bytes 3 and 4.
        outBuffer(3) = CByte(phaseValue And &HFFS)
        outBuffer(4) = CByte(gainValue And &HFFS)

        ' This code keeps writing then doing readback until the value read equals the value that was written.  Once
        ' successfully writen and read back 3.3, 6.6, or 10 times - once for this channel for each channel number of this type -
        ' then more may be written.  Overcomes problem earlier with writing a 0UI that never returns to zero 
        ' It has now overcome issues caused by clock frequency changes.
        Dim writeReadbackError As Boolean = False
        Dim attemptNumber As Integer = 1

        Do

            '  The command doesn't work if the write clock frequency is a different than the read clock frequency.
            If pvt_ClockFrequencyMHz <> pvt_WriteFrequencyMHz Then
                ClockFrequencyMHz = pvt_WriteFrequencyMHz
            End If

            IoInterface.WriteSpiBytes(outBuffer, outBuffer.Length, ChipSelect, True, FT_MPSSE_WR_BYTES_CMD_FALLING_CLOCK_EDGE_WITH_READ_MSB_FIRST)

            If READBACK_EVERY_WRITE = False Then
                Exit Do
            Else
                ' If the first readback matches, the loop ends after a single write.
                Dim readBackEntry As LutEntry = ReadLocalLut_Struct(lutAddress, lutChannel, lutSelectHV, ChipAddress)
                If readBackEntry.phaseValue = phaseValue And readBackEntry.gainValue = gainValue Then
                    Exit Do
                End If
                ' On a mismatch the entry is read again before rewriting, so one bad read does not
                ' trigger another write. A match on the second read returns at once.
                readBackEntry = ReadLocalLut_Struct(lutAddress, lutChannel, lutSelectHV, ChipAddress)
                If Not readBackEntry.phaseValue = phaseValue Or Not readBackEntry.gainValue = gainValue Then
                    writeReadbackError = True
                Else
                    writeReadbackError = False
                    Exit Sub
                End If
            End If

            ' After five failed attempts the sub returns normally. writeReadbackError is set but
            ' never reported, so callers get no error.
            attemptNumber = attemptNumber + 1
        Loop Until attemptNumber > 5

    End Sub

    ''' <summary>
    ''' Same frame layout, five-attempt readback and silent return as the phase/gain overload, with
    ''' both values taken from lutEntry.
    ''' </summary>
    Overridable Sub WriteLutLocal(ByVal lutAddress As UInt32, ByVal lutChannel As Byte, ByVal lutSelectHV As LUT_SELECT,
                                  ByVal lutEntry As LutEntry,
                                  Optional ByVal ChipAddress As Byte = &HFF)

        ' If using a write on chipaddress() is less than 255 and does not match the chip address on the chip, it is ignored - it will 
        ' only write on the chip addres of the local chip if the ChipAddress()<255 and mataches the address on the chip.
        If ChipAddress = 255 Then
            ChipAddress = Me.ChipAddress
        End If

        If IoInterface.IsOpen = False Then
            Exit Sub
        End If

        ' For miltiple bytes: Buffer new bytes(number of bytes - 1) ' 1, 2, or 3 more bytes - Assumed to be a 0 length array of UInt32
        Dim outBuffer(4) As Byte ' count=CR&AddressRB

        outBuffer(0) = CByte(&HC0 Or ((lutChannel And &H3S) << 3) Or ((lutSelectHV And &H1S) << 2) Or ((lutAddress And &H300US) >> 8))
        outBuffer(1) = CByte(ChipAddress And &H7FS)
        outBuffer(2) = CByte(lutAddress And &HFFUS)

        outBuffer(3) = CByte(lutEntry.phaseValue And &HFFS)
        outBuffer(4) = CByte(lutEntry.gainValue And &HFFS)

        ' This code keeps writing then doing readback until the value read equals the value that was written.  Once
        ' successfully writen and read back 3.3, 6.6, or 10 times - once for this channel for each channel number of this type -
        ' then more may be written.  Overcomes problem earlier with writing a 0UI that never returns to zero 
        ' It has now overcome issues caused by clock frequency changes.
        Dim writeReadbackError As Boolean = False
        Dim attemptNumber As Integer = 1

        Do

            ' The command doesn't work if the write clock frequency is a different than the read clock frequency.
            If pvt_ClockFrequencyMHz <> pvt_WriteFrequencyMHz Then
                ClockFrequencyMHz = pvt_WriteFrequencyMHz
            End If

            IoInterface.WriteSpiBytes(outBuffer, outBuffer.Length, ChipSelect, True, FT_MPSSE_WR_BYTES_CMD_FALLING_CLOCK_EDGE_WITH_READ_MSB_FIRST)

            If READBACK_EVERY_WRITE = False Then
                Exit Do
            Else
                Dim readBackEntry As LutEntry = ReadLocalLut_Struct(lutAddress, lutChannel, lutSelectHV, ChipAddress)
                If readBackEntry.phaseValue = lutEntry.phaseValue And readBackEntry.gainValue = lutEntry.gainValue Then
                    Exit Do
                Else
                    readBackEntry = ReadLocalLut_Struct(lutAddress, lutChannel, lutSelectHV, ChipAddress)
                    If Not readBackEntry.phaseValue = lutEntry.phaseValue Or Not readBackEntry.gainValue = lutEntry.gainValue Then
                        writeReadbackError = True
                    Else
                        writeReadbackError = False
                        Exit Sub
                    End If
                End If
            End If

            attemptNumber = attemptNumber + 1
        Loop Until attemptNumber > 5

    End Sub

    Overridable Sub WriteLutLocal(ByVal lutAddress As UInt32, ByVal lutSelectHV As LUT_SELECT,
                                  ByVal lutEntry As LutEntry(),
                                  Optional ByVal ChipAddress As Byte = &HFF)

        ' If using a write on chipaddress() is less than 255 and does not match the chip address on the chip, it is ignored - it will 
        ' only write on the chip addres of the local chip if the ChipAddress()<255 and mataches the address on the chip.
        If ChipAddress = 255 Then
            ChipAddress = Me.ChipAddress
        End If


        Dim lutChannel As Byte = 0

        If IoInterface.IsOpen = False Then
            Exit Sub
        End If

        ' For miltiple bytes: Buffer new bytes(number of bytes - 1) ' 1, 2, or 3 more bytes - Assumed to be a 0 length array of UInt32
        Dim outBuffer(10) As Byte ' count=CR&AddressRB

        ' The header names channel 0 and is followed by four phase/gain pairs in an 11-byte frame.
        ' lutEntry must hold at least four elements; only indexes 0..3 are read.
        outBuffer(0) = CByte(&HC0 Or ((lutChannel And &H3S) << 3) Or ((lutSelectHV And &H1S) << 2) Or ((lutAddress And &H300US) >> 8))
        outBuffer(1) = CByte(ChipAddress And &H7FS)
        outBuffer(2) = CByte(lutAddress And &HFFUS)

        Dim k As Integer = 3
        For i As Integer = 0 To LUT_CHANNEL_MAX
            outBuffer(k) = CByte(lutEntry(i).phaseValue And &HFFS)
            outBuffer(k + 1) = CByte(lutEntry(i).gainValue And &HFFS)
            k = k + 2
        Next

        ' This code keeps writing then doing readback until the value read equals the value that was written.  Once
        ' successfully writen and read back 3.3, 6.6, or 10 times - once for this channel for each channel number of this type -
        ' then more may be written.  Overcomes problem earlier with writing a 0UI that never returns to zero 
        ' It has now overcome issues caused by clock frequency changes.
        Dim writeReadbackError As Boolean = False
        Dim attemptNumber As Integer = 1

        ' The command doesn't work if the write clock frequency is a different than the read clock frequency
        If pvt_ClockFrequencyMHz <> pvt_WriteFrequencyMHz Then
            ClockFrequencyMHz = pvt_WriteFrequencyMHz
        End If

        ' This write is sent once with no retry. The readback below only compares values and never
        ' rewrites.
        IoInterface.WriteSpiBytes(outBuffer, outBuffer.Length, ChipSelect, True, FT_MPSSE_WR_BYTES_CMD_FALLING_CLOCK_EDGE_WITH_READ_MSB_FIRST)

        If READBACK_EVERY_WRITE Then
            ' lutChannel is reused as the readback index, 0..3.
            For lutChannel = 0 To LUT_CHANNEL_MAX
                Dim readBackEntry As LutEntry = ReadLocalLut_Struct(lutAddress, lutChannel, lutSelectHV, ChipAddress)
                If Not readBackEntry.phaseValue = lutEntry(lutChannel).phaseValue Or Not readBackEntry.gainValue = lutEntry(lutChannel).gainValue Then
                    readBackEntry = ReadLocalLut_Struct(lutAddress, lutChannel, lutSelectHV, ChipAddress)
                    If Not readBackEntry.phaseValue = lutEntry(lutChannel).phaseValue Or Not readBackEntry.gainValue = lutEntry(lutChannel).gainValue Then
                        writeReadbackError = True
                    Else
                        writeReadbackError = False
                        Exit Sub
                    End If
                End If
            Next lutChannel
        End If

    End Sub

    '''<summary>
    ''' Write global LUT channel with specified phase and gain (voltage and degrees) values for LNA models or
    ''' write global LUT channel with specified amplitude and phase (voltage and degrees) values for Hiv models.
    '''</summary>
    ''' <param name="lutAddress">Register address for the specified LUT.  Valid range is 0x000 to 0x3ff.</param>
    '''<param name="lutChannel">Channel index.  Valid integer range is 0 to 3.</param>
    '''<param name="lutSelectHV">HV sub-array if 1, LNA if 0</param>
    ''' <param name="phaseValue">Register bit values (If units are "code", the valid range is 0 to 255), (If units are "voltage", the valid range for HiV or LNA amplitude values is </param>
    ''' <param name="gainValue">Register bit values (If units are "code", the valid range is 0 to 255), (If units are "voltage", the valid range for HiV or LNA amplitude values is </param>
    Overridable Sub WriteLutGlobal(ByVal lutAddress As UInt32, ByVal lutChannel As Byte, ByVal lutSelectHV As LUT_SELECT,
                           ByVal phaseValue As Byte, ByVal gainValue As Byte)

        If IoInterface.IsOpen = False Then
            Exit Sub
        End If


        Dim outBuffer(3) As Byte
        ' The global LUT frame has no chip address byte: command 0x40 with the same channel, HV
        ' and address-bit layout as the local 0xC0 frame, then the address low byte, phase and
        ' gain. No readback is attempted.
        outBuffer(0) = CByte(&H40 Or ((lutChannel And &H3S) << 3) Or ((lutSelectHV And &H1S) << 2) Or ((lutAddress And &H300US) >> 8))
        outBuffer(1) = CByte(lutAddress And &HFFUS)

        outBuffer(2) = CByte(phaseValue And &HFFS)
        outBuffer(3) = CByte(gainValue And &HFFS)

        If pvt_ClockFrequencyMHz <> pvt_WriteFrequencyMHz Then
            ClockFrequencyMHz = pvt_WriteFrequencyMHz
        End If
        IoInterface.WriteSpiBytes(outBuffer, outBuffer.Length, ChipSelect, True, FT_MPSSE_WR_BYTES_CMD_FALLING_CLOCK_EDGE_WITH_READ_MSB_FIRST)

    End Sub

    Overridable Sub WriteLutGlobal(ByVal lutAddress As UInt32, ByVal lutChannel As Byte, ByVal lutSelectHV As LUT_SELECT,
                                   ByVal lut As LutEntry)

        If IoInterface.IsOpen = False Then
            Exit Sub
        End If


        Dim outBuffer(3) As Byte
        outBuffer(0) = CByte(&H40 Or ((lutChannel And &H3S) << 3) Or ((lutSelectHV And &H1S) << 2) Or ((lutAddress And &H300US) >> 8))
        outBuffer(1) = CByte(lutAddress And &HFFUS)

        outBuffer(2) = CByte(lut.phaseValue And &HFFS)
        outBuffer(3) = CByte(lut.gainValue And &HFFS)

        If pvt_ClockFrequencyMHz <> pvt_WriteFrequencyMHz Then
            ClockFrequencyMHz = pvt_WriteFrequencyMHz
        End If
        IoInterface.WriteSpiBytes(outBuffer, outBuffer.Length, ChipSelect, True, FT_MPSSE_WR_BYTES_CMD_FALLING_CLOCK_EDGE_WITH_READ_MSB_FIRST)

    End Sub

    Overridable Sub WriteFastBeamSteeringModeLocal(ByVal lutAddress As UInt32, ByVal lutSelectHV As LUT_SELECT, ByVal txRxSelect As LUT_TRX_SELECT,
                                                   Optional ByVal rfLoad As RF_LOAD = RF_LOAD.REGISTER_IMMEDIATE,
                                                   Optional ByVal ChipAddress As Byte = &HFF)

        If ChipAddress = 255 Then
            ChipAddress = Me.ChipAddress
        End If

        If IoInterface.IsOpen = False Then
            Exit Sub
        End If

        ' For miltiple bytes: Buffer new bytes(number of bytes - 1) ' 1, 2, or 3 more bytes - Assumed to be a 0 length array of UInt32
        Dim outBuffer(2) As Byte ' count=CR&AddressRB

        ' Toggle on PDM_Clock = 0xA0 (this could be more than one bit/bits, right now this is a a clock that 
        '       toggles even harmonics and the other clock toggles odd harmonics)
        ' A0[4] = lut_Select - set to 1 for HV, 0 For LNA
        ' A0[3:1] = Address Extension (for LUT Address)
        ' A0[0] - rf_load - Applies to PDM_Clock for Fast beam steering. Write soft_update to register 0x75.
        '
        ' IC register output LSB is available after the 4th falling clock edge.
        outBuffer(0) = CByte(&HA0 Or ((lutSelectHV And &H1S) << 4) Or ((lutAddress And &H380US) >> 6) Or (rfLoad And &H1S))
        ' Bit 7 carries the Tx/Rx select and bits 6..0 the chip address, so the address is limited
        ' to 0..127 here too.
        outBuffer(1) = CByte(((txRxSelect And &H1) << 7) Or (ChipAddress And &H7F))
        ' The 10-bit LUT address is split. Bits 9..7 go to bits 3..1 of byte 0, and bits 6..0 go
        ' to bits 7..1 of byte 2, whose bit 0 stays 0. Address 0x2A5 with HV 1 and rfLoad 0 gives
        ' byte 0 = 0xBA and byte 2 = 0x4A.
        outBuffer(2) = CByte((lutAddress And &H7FUS) << 1)

        If pvt_ClockFrequencyMHz <> pvt_WriteFrequencyMHz Then
            ClockFrequencyMHz = pvt_WriteFrequencyMHz
        End If

        IoInterface.WriteSpiBytes(outBuffer, outBuffer.Length, ChipSelect, True, FT_MPSSE_WR_BYTES_CMD_FALLING_CLOCK_EDGE_WITH_READ_MSB_FIRST)

    End Sub


    ' Partial timing valid only while chip select is down with clock - no data - specifies "Rise chip select while clock stays low and no bus contension.
    Overridable Sub WriteFastBeamSteeringModeGlobal(ByVal lutAddress As UInt32, ByVal lutSelectHV As LUT_SELECT, ByVal txRxSelect As LUT_TRX_SELECT,
                                                    Optional ByVal rfLoad As RF_LOAD = RF_LOAD.REGISTER_IMMEDIATE,
                                                    Optional ByVal toggleEnable As TOGGLE_MODE = TOGGLE_MODE.NO_LUT_INCREMENT,
                                                    Optional ByVal subArrayEnable As SUBARRAY_MODE = SUBARRAY_MODE.GLOBAL_MODE,
                                                    Optional ByVal subArrayIndex As Byte = 0)

        Dim outBuffer(2) As Byte

        If IoInterface.IsOpen = False Then
            Exit Sub
        End If

        ' The command is 0x80 with the toggle mode in bit 4, subArrayEnable in bit 3 and
        ' subArrayIndex in bits 2..0. The toggle mode also appears again as bit 6 of byte 1.
        outBuffer(0) = CByte(&H80 Or (Convert.ToByte(toggleEnable) << 4) Or (Convert.ToByte(subArrayEnable) << 3) Or (subArrayIndex And &H7S))
        ' Byte 1 holds the HV select (bit 7), toggle (bit 6), rfLoad (bit 5) and LUT address bits
        ' 9..7 in bits 2..0. Address 0x2A5 with HV 1 and the other flags 0 gives 0x85; byte 2 is
        ' 0x4A, as in the local frame.
        outBuffer(1) = CByte(CUInt((lutSelectHV And &H1S) << 7) Or CUInt((toggleEnable And &H1S) << 6) Or CUInt((rfLoad And &H1S) << 5) Or CUInt((lutAddress And &H380US) >> 7))
        outBuffer(2) = CByte((lutAddress And &H7FUS) << 1)

        Dim writeClkInhibit As Boolean = True
        ' Only CLK_LUT_INCREMENT passes False as the inhibit argument. Every other byte write in
        ' this class passes True.
        If toggleEnable = TOGGLE_MODE.CLK_LUT_INCREMENT Then
            writeClkInhibit = False
        End If

        If pvt_ClockFrequencyMHz <> pvt_WriteFrequencyMHz Then
            ClockFrequencyMHz = pvt_WriteFrequencyMHz
        End If

        IoInterface.WriteSpiBytes(outBuffer, outBuffer.Length, ChipSelect, writeClkInhibit, FT_MPSSE_WR_BYTES_CMD_FALLING_CLOCK_EDGE_WITH_READ_MSB_FIRST)
    End Sub

    ' Partial timing valid only while chip select is down with clock - no data - specifies "Rise chip select low while clock stays low and no bus contension.
    Overridable Sub WriteFastBeamSteeringModeGlobalToggleModeNextLut()
        Dim OutBuffer(0) As Byte


        If IoInterface.IsOpen = False Then
            Exit Sub
        End If

        Dim writeClkInhibit As Boolean = False

        If pvt_ClockFrequencyMHz <> pvt_WriteFrequencyMHz Then
            ClockFrequencyMHz = pvt_WriteFrequencyMHz
        End If

        ' This call carries no command or address. It passes a one-byte zero buffer to
        ' WriteSpiBits with inhibit False.
        IoInterface.WriteSpiBits(OutBuffer, OutBuffer.Length, ChipSelect, writeClkInhibit, FT_MPSSE_WR_BITS_CMD_FALLING_CLOCK_EDGE_WITH_READ_MSB_FIRST)
    End Sub

    ' Partial timing valid only while chip select is down with clock - no data - specifies "Rise chip select low while clock stays low and no bus contension.
    Overridable Sub WriteFastBeamSteeringModeGlobalToggleModeClearCS()

        If IoInterface.IsOpen = False Then
            Exit Sub
        End If

        If pvt_ClockFrequencyMHz <> pvt_WriteFrequencyMHz Then
            ClockFrequencyMHz = pvt_WriteFrequencyMHz
        End If

        ' Only chip select is released and no bytes are clocked, although the clock is still set
        ' to the write frequency first.
        IoInterface.writeChipSelectInactive(ChipSelect)
    End Sub

    Overridable Function ReadLocalLut_Struct(ByVal lutAddress As UInt32, ByVal lutChannel As Byte, ByVal lutSelectHV As LUT_SELECT, Optional ByVal ChipAddress As Byte = &HFF) As LutEntry

        If IoInterface.IsOpen = False Then
            ' A closed port returns Nothing rather than throwing.
            Return Nothing
        End If
        If ChipAddress = 255 Then
            ChipAddress = Me.ChipAddress
        End If

        ' For miltiple bytes: Buffer new bytes(number of bytes - 1) ' 1, 2, or 3 more bytes - Assumed to be a 0 length array of UInt32
        Dim outBuffer(4) As Byte ' count=CR&AddressRB

        ' The local LUT read uses 0xE0 with the same channel, HV and address-bit layout as the
        ' 0xC0 write. Bytes 3 and 4 only clock the reply, with phase in byte 3 and gain in byte 4.
        outBuffer(0) = CByte(&HE0 Or ((lutChannel And &H3S) << 3) Or ((lutSelectHV And &H1S) << 2) Or ((lutAddress And &H300US) >> 8))
        outBuffer(1) = CByte(ChipAddress And &H7FS)
        outBuffer(2) = CByte(lutAddress And &HFFUS)

        If pvt_ClockFrequencyMHz <> pvt_ReadFrequencyMHz Then
            ClockFrequencyMHz = pvt_ReadFrequencyMHz
        End If

        Dim inBuffer() As Byte
        Dim lutData As LutEntry

        ' Unlike ReadRegister, this reply's header bytes are not checked and there is no retry.
        inBuffer = IoInterface.WriteSpiBytesWithReadback(outBuffer, outBuffer.Length, ChipSelect, FtdiMpsseSpi.SpiReadMode.FOUR_WIRE,
                                                              FtdiMpsseSpi.SpiReadBufferBit.AC0, 1,
                                                              FtdiMpsseSpi.SpiActiveReadBufferState.READ_ACTIVE_HIGH)

        lutData.phaseValue = inBuffer(3)
        lutData.gainValue = inBuffer(4)

        Return lutData

    End Function

    Overridable Function ReadLocalLut_Array(ByVal lutAddress As UInt32, ByVal lutChannel As Byte, ByVal lutSelectHV As LUT_SELECT, Optional ByVal ChipAddress As Byte = &HFF) As Byte()

        Dim lutData As Byte() = New Byte(1) {0, 0}

        If IoInterface.IsOpen = False Then
            ' A closed port returns {0, 0}. Index 0 is phase and index 1 is gain.
            Return lutData
        End If

        If ChipAddress = 255 Then
            ChipAddress = Me.ChipAddress
        End If

        ' For miltiple bytes: Buffer new bytes(number of bytes - 1) ' 1, 2, or 3 more bytes - Assumed to be a 0 length array of UInt32
        Dim outBuffer(4) As Byte ' count=CR&AddressRB

        outBuffer(0) = CByte(&HE0 Or ((lutChannel And &H3S) << 3) Or ((lutSelectHV And &H1S) << 2) Or ((lutAddress And &H300US) >> 8))
        outBuffer(1) = CByte(ChipAddress And &H7FS)
        outBuffer(2) = CByte(lutAddress And &HFFUS)

        If pvt_ClockFrequencyMHz <> pvt_ReadFrequencyMHz Then
            ClockFrequencyMHz = pvt_ReadFrequencyMHz
        End If

        Dim inBuffer() As Byte


        inBuffer = IoInterface.WriteSpiBytesWithReadback(outBuffer, outBuffer.Length, ChipSelect, FtdiMpsseSpi.SpiReadMode.FOUR_WIRE,
                                                              FtdiMpsseSpi.SpiReadBufferBit.AC0, 1,
                                                              FtdiMpsseSpi.SpiActiveReadBufferState.READ_ACTIVE_HIGH)

        lutData(0) = inBuffer(3)
        lutData(1) = inBuffer(4)

        Return lutData
    End Function

#End Region

#Region "Set defaults for a register the value is defined as F5288 Tx_Gain or F5268 Rx_Gain)"

    ''' <summary>
    ''' The lookup name is name &amp; "_" &amp; channel, so ("Tx_Gain", 5) finds Tx_Gain_5, ignoring
    ''' case, among the public and non-public instance fields of meType. The value is boxed as
    ''' UInt16, so SetValue throws if the field cannot take that type.
    ''' </summary>
    Protected Sub SetVariableByStringName(ByRef name As String, ByRef channel As Integer, ByRef value As UInt16)

        Const channelToken = "_"
        Dim qualifiedChannelName As String = name & channelToken & channel.ToString
        ' With these flags, private fields declared on a base class of meType are not found.
        Dim mField As FieldInfo = Me.meType.GetField(qualifiedChannelName, BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance Or BindingFlags.IgnoreCase)

        If Not IsNothing(mField) Then
            mField.SetValue(Me, value)
        Else
            Throw New Exception("f5xx8_300.vb Unknown field name.")
        End If

    End Sub

    '''' F5288 - two separate functions for setting the Tx and Rx Lattice attenautor (value stored "Tx_Gain_" or "Rx_Gain_" + channel)

    ' Same for Tx or Rx, if different, create setDefaultTxGainLut and setDefaultRxGainLut
    Overridable Sub SetDeviceTxGainLutF5288()
        setDefaultTxGainLut()

    End Sub

    Overridable Sub SetDeviceTxGainLutF5268()
        setDefaultTxGainLut()
    End Sub

    Protected Sub setDefaultTxGainLut()

        ' 64 entries for keys 0..63. Most values are 4 × key + 3 (63 → 255, 32 → 131, 0 → 3). Keys
        ' 39, 21, 17 and 4 hold 157, 86, 70 and 18 instead of 159, 87, 71 and 19, so the table is
        ' not a pure formula. Each call builds a new dictionary and drops any earlier changes.
        pvt_TxGainLut = New Dictionary(Of Integer, UInt32) From {{63, 255UI},
                                                                  {62, 251UI},
                                                                  {61, 247UI},
                                                                  {60, 243UI},
                                                                  {59, 239UI},
                                                                  {58, 235UI},
                                                                  {57, 231UI},
                                                                  {56, 227UI},
                                                                  {55, 223UI},
                                                                  {54, 219UI},
                                                                  {53, 215UI},
                                                                  {52, 211UI},
                                                                  {51, 207UI},
                                                                  {50, 203UI},
                                                                  {49, 199UI},
                                                                  {48, 195UI},
                                                                  {47, 191UI},
                                                                  {46, 187UI},
                                                                  {45, 183UI},
                                                                  {44, 179UI},
                                                                  {43, 175UI},
                                                                  {42, 171UI},
                                                                  {41, 167UI},
                                                                  {40, 163UI},
                                                                  {39, 157UI},
                                                                  {38, 155UI},
                                                                  {37, 151UI},
                                                                  {36, 147UI},
                                                                  {35, 143UI},
                                                                  {34, 139UI},
                                                                  {33, 135UI},
                                                                  {32, 131UI},
                                                                  {31, 127UI},
                                                                  {30, 123UI},
                                                                  {29, 119UI},
                                                                  {28, 115UI},
                                                                  {27, 111UI},
                                                                  {26, 107UI},
                                                                  {25, 103UI},
                                                                  {24, 99UI},
                                                                  {23, 95UI},
                                                                  {22, 91UI},
                                                                  {21, 86UI},
                                                                  {20, 83UI},
                                                                  {19, 79UI},
                                                                  {18, 75UI},
                                                                  {17, 70UI},
                                                                  {16, 67UI},
                                                                  {15, 63UI},
                                                                  {14, 59UI},
                                                                  {13, 55UI},
                                                                  {12, 51UI},
                                                                  {11, 47UI},
                                                                  {10, 43UI},
                                                                  {9, 39UI},
                                                                  {8, 35UI},
                                                                  {7, 31UI},
                                                                  {6, 27UI},
                                                                  {5, 23UI},
                                                                  {4, 18UI},
                                                                  {3, 15UI},
                                                                  {2, 11UI},
                                                                  {1, 7UI},
                                                                  {0, 3UI}}
    End Sub

    Overridable Sub SetDeviceRxGainLutF5288()
        setDefaultRxGainLut()
    End Sub

    Overridable Sub SetDeviceRxGainLutF5268()
        setDefaultRxGainLut()
    End Sub

#End Region

End Class
