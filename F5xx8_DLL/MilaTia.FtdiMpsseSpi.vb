Option Explicit On


Partial Public Class MilaTia

	''' <summary>
	''' SPI master on one MPSSE channel. Chip select, clock, data out and data in are the serial pins
	''' of the low bus (bit 3, bit 0, bit 1 and bit 2); the other low and high bus pins are GPIOs whose
	''' levels are kept in the idle value properties. Every transfer is one MPSSE frame: chip select
	''' low, the clocking command, then chip select back to its idle level when asked.
	''' </summary>
	Public Class FtdiMpsseSpi
		Inherits MilaTia

		''' <summary>
		''' Cs0, the default value, is low-bus bit 3.
		''' </summary>
		Enum ChipSelect As Byte
			Cs0 = 0
		End Enum

		''' <summary>
		''' FOUR_WIRE reads the reply on the separate data-in pin while the frame is clocked out.
		''' </summary>
		Enum SpiReadMode As Byte
			FOUR_WIRE = 0
		End Enum

		''' <summary>
		''' High-bus pin that turns a bidirectional data buffer around for reading.
		''' </summary>
		Enum SpiReadBufferBit As Byte
			AC0 = 0
		End Enum

		Enum SpiActiveReadBufferState As Byte
			READ_ACTIVE_HIGH = 1
		End Enum

		Private Const CS0_MASK As Byte = &H8

		' Base clock of the 2232H MPSSE with divide-by-five off. SCK = 60 MHz / ((1 + divisor) * 2).
		Private Const MPSSE_BASE_CLOCK_MHZ As Double = 60

		Private _FT_MPSSE_LOW_BUS_IDLE_VALUE As Byte
		''' <summary>
		''' Level of the low-bus pins between transfers. The chip select bit is driven low during a
		''' transfer and high again after it, whatever this value holds.
		''' </summary>
		Property FT_MPSSE_LOW_BUS_IDLE_VALUE As Byte
			Get
				Return _FT_MPSSE_LOW_BUS_IDLE_VALUE
			End Get
			Set(value As Byte)
				_FT_MPSSE_LOW_BUS_IDLE_VALUE = value
			End Set
		End Property

		Private _FT_MPSSE_LOW_BUS_IDLE_DIR As Byte
		Property FT_MPSSE_LOW_BUS_IDLE_DIR As Byte
			Get
				Return _FT_MPSSE_LOW_BUS_IDLE_DIR
			End Get
			Set(value As Byte)
				_FT_MPSSE_LOW_BUS_IDLE_DIR = value
			End Set
		End Property

		Private _FT_MPSSE_HIGH_BUS_IDLE_VALUE As Byte
		Property FT_MPSSE_HIGH_BUS_IDLE_VALUE As Byte
			Get
				Return _FT_MPSSE_HIGH_BUS_IDLE_VALUE
			End Get
			Set(value As Byte)
				_FT_MPSSE_HIGH_BUS_IDLE_VALUE = value
			End Set
		End Property

		Private _FT_MPSSE_HIGH_BUS_IDLE_DIR As Byte
		Property FT_MPSSE_HIGH_BUS_IDLE_DIR As Byte
			Get
				Return _FT_MPSSE_HIGH_BUS_IDLE_DIR
			End Get
			Set(value As Byte)
				_FT_MPSSE_HIGH_BUS_IDLE_DIR = value
			End Set
		End Property

		Public Sub New(ByRef configuration As FTDI_BOARD_CONFIGURATION)
			MyBase.New(configuration)
		End Sub

		''' <summary>
		''' Resets the channel, puts it in MPSSE mode and checks that the engine answers a bad command
		''' with FT_MPSSE_FAILCODE and the command. Then the clock options are set for a plain 60 MHz
		''' base clock and the pins are driven to their idle values.
		''' </summary>
		Public Sub SetMpsseSpiMode()
			Dim ftStatus As FT_STATUS

			ftStatus = SetBitMode(WRITE_MASK, FT_BIT_MODES.FT_BIT_MODE_RESET)
			If ftStatus <> FT_STATUS.FT_OK Then
				Throw New System.Exception("MilaTia.FtdiMpsseSpi.vb Call to FTD2XX_NET.SetBitMode returned error " & ftStatus.ToString())
			End If
			ftStatus = SetBitMode(WRITE_MASK, FT_BIT_MODES.FT_BIT_MODE_MPSSE)
			If ftStatus <> FT_STATUS.FT_OK Then
				Throw New System.Exception("MilaTia.FtdiMpsseSpi.vb Call to FTD2XX_NET.SetBitMode returned error " & ftStatus.ToString())
			End If
			ftStatus = SetLatency(LATENCY)
			If ftStatus <> FT_STATUS.FT_OK Then
				Throw New System.Exception("MilaTia.FtdiMpsseSpi.vb Call to FTD2XX_NET.SetLatency returned error " & ftStatus.ToString())
			End If
			ftStatus = SetTimeouts(RX_TIMEOUT, TX_TIMEOUT)
			If ftStatus <> FT_STATUS.FT_OK Then
				Throw New System.Exception("MilaTia.FtdiMpsseSpi.vb Call to FTD2XX_NET.SetTimeouts returned error " & ftStatus.ToString())
			End If

			' A bad command is echoed as FT_MPSSE_FAILCODE followed by the command itself.
			Dim emptyByteArray(-1) As Byte
			Dim readData(1) As Byte
			Dim readLength As UInt32 = 2
			sendMpsseCommand(FT_MPSSE_TEST_FAILCODE2, emptyByteArray, readLength, readData)
			If readData(0) <> FT_MPSSE_FAILCODE OrElse readData(1) <> FT_MPSSE_TEST_FAILCODE2 Then
				Throw New System.Exception("MilaTia.FtdiMpsseSpi.vb The MPSSE did not answer the synchronisation command.")
			End If

			setMpsseDisableClockDivideByFive()
			setMpsseDisableAdaptiveClocking()
			setMpsseDisableThreePhaseClocking()
			setMpsseDisableLoopback()
			setMpsseGpioHighAndLowByte(FT_MPSSE_HIGH_BUS_IDLE_VALUE, FT_MPSSE_HIGH_BUS_IDLE_DIR,
									   FT_MPSSE_LOW_BUS_IDLE_VALUE, FT_MPSSE_LOW_BUS_IDLE_DIR)
		End Sub

		''' <summary>
		''' Sets the SPI clock to the fastest rate that does not exceed frequencyMHz, at most 30 MHz.
		''' Below the lowest rate (60 MHz / 131072, about 0.000458 MHz) it throws and the clock stays
		''' as it was.
		''' </summary>
		Public Sub SetClockFrequencyMHz(ByVal frequencyMHz As Double)
			If Not frequencyMHz >= MPSSE_BASE_CLOCK_MHZ / (2 * (UInt16.MaxValue + 1)) Then
				Throw New System.Exception(String.Format("MilaTia.FtdiMpsseSpi.vb Clock frequency {0} MHz is out of range.", frequencyMHz))
			End If
			Dim divisor As Integer = CInt(Math.Min(Math.Max(Math.Ceiling(MPSSE_BASE_CLOCK_MHZ / (2 * frequencyMHz)) - 1, 0), UInt16.MaxValue))

			Dim writeData(1) As Byte
			Dim readData(0) As Byte
			Dim readLength As UInt32 = 0
			writeData(0) = CByte(divisor And &HFF)
			writeData(1) = CByte(divisor >> 8)
			sendMpsseCommand(FT_MPSSE_CLOCK_DIVIDER_COMMAND, writeData, readLength, readData)
		End Sub

		''' <summary>
		''' Drives one high-bus pin (bitNumber 0 to 7) to state and keeps it there as its idle level.
		''' </summary>
		Public Sub SetPortCHighByteBitValue(ByVal state As Boolean, ByVal bitNumber As Byte)
			FT_MPSSE_HIGH_BUS_IDLE_VALUE = setBit(FT_MPSSE_HIGH_BUS_IDLE_VALUE, state, bitNumber)
			setMpsseGpioHighByte(FT_MPSSE_HIGH_BUS_IDLE_VALUE, FT_MPSSE_HIGH_BUS_IDLE_DIR)
		End Sub

		''' <summary>
		''' Drives one low-bus pin (bitNumber 0 to 7) to state and keeps it there as its idle level.
		''' </summary>
		Public Sub SetPortDLowByteBitValue(ByVal state As Boolean, ByVal bitNumber As Byte)
			FT_MPSSE_LOW_BUS_IDLE_VALUE = setBit(FT_MPSSE_LOW_BUS_IDLE_VALUE, state, bitNumber)
			setMpsseGpioLowByte(FT_MPSSE_LOW_BUS_IDLE_VALUE, FT_MPSSE_LOW_BUS_IDLE_DIR)
		End Sub

		Public Sub SetMpsseLowByteOutputsLow()
			FT_MPSSE_LOW_BUS_IDLE_VALUE = 0
			setMpsseGpioLowByte(FT_MPSSE_LOW_BUS_IDLE_VALUE, FT_MPSSE_LOW_BUS_IDLE_DIR)
		End Sub

		Public Sub SetMpsseHighByteOutputsLow()
			FT_MPSSE_HIGH_BUS_IDLE_VALUE = 0
			setMpsseGpioHighByte(FT_MPSSE_HIGH_BUS_IDLE_VALUE, FT_MPSSE_HIGH_BUS_IDLE_DIR)
		End Sub

		''' <summary>
		''' Clocks byteCount bytes of writeData out with the byte command mpsseCommand while
		''' chipSelect is low. With releaseChipSelect False the line stays low, so the next transfer
		''' continues the same frame. Bytes a reading command clocks in are read and dropped.
		''' </summary>
		Public Sub WriteSpiBytes(ByVal writeData As Byte(), ByVal byteCount As Integer, ByVal chipSelect As ChipSelect,
								 ByVal releaseChipSelect As Boolean, ByVal mpsseCommand As Byte)
			Dim readData(0) As Byte
			Dim readLength As UInt32 = 0
			If (mpsseCommand And &H20) <> 0 Then
				readLength = CUInt(byteCount)
			End If
			sendMpsseCommand(FT_MPSSE_SET_GPIO_LOW_COMMAND,
							 spiFrame(writeData, byteCount, 1, chipSelect, releaseChipSelect, mpsseCommand),
							 readLength, readData)
		End Sub

		''' <summary>
		''' Clocks bitCount bits out with the bit command mpsseCommand, up to eight bits from each
		''' byte of writeData, most significant first. A single bit gives a single clock pulse.
		''' </summary>
		Public Sub WriteSpiBits(ByVal writeData As Byte(), ByVal bitCount As Integer, ByVal chipSelect As ChipSelect,
								ByVal releaseChipSelect As Boolean, ByVal mpsseCommand As Byte)
			Dim readData(0) As Byte
			Dim readLength As UInt32 = 0
			Dim byteCount As Integer = (bitCount + 7) \ 8
			If (mpsseCommand And &H20) <> 0 Then
				readLength = CUInt(byteCount)
			End If
			sendMpsseCommand(FT_MPSSE_SET_GPIO_LOW_COMMAND,
							 spiFrame(writeData, byteCount, bitCount, chipSelect, releaseChipSelect, mpsseCommand),
							 readLength, readData)
		End Sub

		''' <summary>
		''' Full-duplex transfer: byteCount bytes go out and the same number of bytes clocked in at
		''' the same time are returned, then chip select is released. In FOUR_WIRE mode the reply
		''' comes on its own pin, so the read buffer bit, its state and readBufferByteOffset, which
		''' serve a shared data line, are left alone.
		''' </summary>
		Public Function WriteSpiBytesWithReadback(ByVal writeData As Byte(), ByVal byteCount As Integer, ByVal chipSelect As ChipSelect,
												  ByVal readMode As SpiReadMode, ByVal readBufferBit As SpiReadBufferBit,
												  ByVal readBufferByteOffset As Integer,
												  ByVal readBufferState As SpiActiveReadBufferState) As Byte()
			Dim readData(byteCount - 1) As Byte
			Dim readLength As UInt32 = CUInt(byteCount)
			sendMpsseCommand(FT_MPSSE_SET_GPIO_LOW_COMMAND,
							 spiFrame(writeData, byteCount, 1, chipSelect, True,
									  FT_MPSSE_WR_BYTES_CMD_FALLING_CLOCK_EDGE_WITH_READ_MSB_FIRST),
							 readLength, readData)
			Return readData
		End Function

		''' <summary>
		''' Returns chipSelect to its idle high level without clocking, ending a frame that a
		''' transfer left open.
		''' </summary>
		Public Sub writeChipSelectInactive(ByVal chipSelect As ChipSelect)
			setMpsseGpioLowByte(CByte(FT_MPSSE_LOW_BUS_IDLE_VALUE Or (CS0_MASK << chipSelect)), FT_MPSSE_LOW_BUS_IDLE_DIR)
		End Sub

		''' <summary>
		''' Builds the operands that follow FT_MPSSE_SET_GPIO_LOW_COMMAND: the low bus with chipSelect
		''' low, the clocking commands, and, when releaseChipSelect is set, the low bus back at idle
		''' with chipSelect high. A byte command carries its length less one in two bytes; a bit
		''' command is repeated for each byte, with that byte's bit count less one.
		''' </summary>
		Private Function spiFrame(ByVal writeData As Byte(), ByVal byteCount As Integer, ByVal bitCount As Integer,
								  ByVal chipSelect As ChipSelect, ByVal releaseChipSelect As Boolean,
								  ByVal mpsseCommand As Byte) As Byte()
			Dim frame As New List(Of Byte)
			Dim chipSelectMask As Byte = CByte(CS0_MASK << chipSelect)

			frame.Add(CByte(FT_MPSSE_LOW_BUS_IDLE_VALUE And Not chipSelectMask))
			frame.Add(FT_MPSSE_LOW_BUS_IDLE_DIR)

			If (mpsseCommand And &H2) = 0 Then
				frame.Add(mpsseCommand)
				frame.Add(CByte((byteCount - 1) And &HFF))
				frame.Add(CByte(((byteCount - 1) >> 8) And &HFF))
				For i As Integer = 0 To byteCount - 1
					frame.Add(writeData(i))
				Next
			Else
				Dim bitsLeft As Integer = bitCount
				For i As Integer = 0 To byteCount - 1
					frame.Add(mpsseCommand)
					frame.Add(CByte(Math.Min(bitsLeft, 8) - 1))
					frame.Add(writeData(i))
					bitsLeft -= 8
				Next
			End If

			If releaseChipSelect Then
				frame.Add(FT_MPSSE_SET_GPIO_LOW_COMMAND)
				frame.Add(CByte(FT_MPSSE_LOW_BUS_IDLE_VALUE Or chipSelectMask))
				frame.Add(FT_MPSSE_LOW_BUS_IDLE_DIR)
			End If
			Return frame.ToArray()
		End Function

		Private Shared Function setBit(ByVal busValue As Byte, ByVal state As Boolean, ByVal bitNumber As Byte) As Byte
			If state Then
				Return CByte(busValue Or (1 << bitNumber))
			Else
				Return CByte(busValue And Not (1 << bitNumber))
			End If
		End Function

	End Class

End Class
