' Stand-in for the FTDI D2XX .NET wrapper and the FT2232H adapter with the beamformer chips on its SPI bus (the driver and the board are not here).
Option Explicit On

Namespace FTD2XX

	''' <summary>
	''' One dual-channel adapter, listed as two devices. Channel A drives the chip's SPI bus in MPSSE
	''' mode; channel B only sets pins. The adapter and the chip are Shared, so every FTDI object of
	''' the process sees the same channels, queues and registers.
	''' </summary>
	Public Class FTDI

		Enum FT_STATUS
			FT_OK = 0
			FT_INVALID_HANDLE = 1
			FT_DEVICE_NOT_FOUND = 2
		End Enum

		Enum FT_DEVICE
			FT_DEVICE_2232H = 6
		End Enum

		Class FT_DEVICE_INFO_NODE
			Public Flags As UInt32
			Public Type As FT_DEVICE
			Public SerialNumber As String
			Public Description As String
		End Class

		Class FT_BIT_MODES
			Public Const FT_BIT_MODE_RESET As Byte = &H0
			Public Const FT_BIT_MODE_MPSSE As Byte = &H2
		End Class

		Private Const SERIAL_NUMBER_PREFIX As String = "SIM00001"
		Private Const FT_PURGE_RX As UInt32 = 1
		Private Const CHIP_SELECT_MASK As Byte = &H8

		Private Shared ReadOnly adapterLock As New Object
		Private Shared ReadOnly chip As New BeamformerChip
		Private Shared ReadOnly channels() As AdapterChannel = {New AdapterChannel(SERIAL_NUMBER_PREFIX & "A", "DUAL RS232-HS A", chip),
																 New AdapterChannel(SERIAL_NUMBER_PREFIX & "B", "DUAL RS232-HS B", Nothing)}

		Private openChannel As AdapterChannel

		Public ReadOnly Property IsOpen As Boolean
			Get
				Return openChannel IsNot Nothing
			End Get
		End Property

		Public Function GetNumberOfDevices(ByRef devcount As UInt32) As FT_STATUS
			devcount = CUInt(channels.Length)
			Return FT_STATUS.FT_OK
		End Function

		Public Function GetDeviceList(ByVal devicelist() As FT_DEVICE_INFO_NODE) As FT_STATUS
			For i As Integer = 0 To Math.Min(devicelist.Length, channels.Length) - 1
				devicelist(i) = New FT_DEVICE_INFO_NODE With {.Flags = 0, .Type = FT_DEVICE.FT_DEVICE_2232H,
															  .SerialNumber = channels(i).SerialNumber, .Description = channels(i).Description}
			Next
			Return FT_STATUS.FT_OK
		End Function

		Public Function OpenBySerialNumber(ByVal serialnumber As String) As FT_STATUS
			openChannel = Array.Find(channels, Function(c) c.SerialNumber = serialnumber)
			Return If(IsOpen, FT_STATUS.FT_OK, FT_STATUS.FT_DEVICE_NOT_FOUND)
		End Function

		Public Function OpenByDescription(ByVal description As String) As FT_STATUS
			openChannel = Array.Find(channels, Function(c) c.Description = description)
			Return If(IsOpen, FT_STATUS.FT_OK, FT_STATUS.FT_DEVICE_NOT_FOUND)
		End Function

		Public Function FT_Close() As FT_STATUS
			If Not IsOpen Then Return FT_STATUS.FT_INVALID_HANDLE
			openChannel = Nothing
			Return FT_STATUS.FT_OK
		End Function

		Public Function SetBitMode(ByVal ucMask As Byte, ByVal ucBitMode As Byte) As FT_STATUS
			Return If(IsOpen, FT_STATUS.FT_OK, FT_STATUS.FT_INVALID_HANDLE)
		End Function

		Public Function SetLatency(ByVal Latency As Byte) As FT_STATUS
			Return If(IsOpen, FT_STATUS.FT_OK, FT_STATUS.FT_INVALID_HANDLE)
		End Function

		Public Function SetTimeouts(ByVal ReadTimeout As UInt32, ByVal WriteTimeout As UInt32) As FT_STATUS
			Return If(IsOpen, FT_STATUS.FT_OK, FT_STATUS.FT_INVALID_HANDLE)
		End Function

		Public Function GetRxBytesAvailable(ByRef RxQueue As UInt32) As FT_STATUS
			If Not IsOpen Then Return FT_STATUS.FT_INVALID_HANDLE
			SyncLock adapterLock
				RxQueue = CUInt(openChannel.Rx.Count)
			End SyncLock
			Return FT_STATUS.FT_OK
		End Function

		Public Function Purge(ByVal purgemask As UInt32) As FT_STATUS
			If Not IsOpen Then Return FT_STATUS.FT_INVALID_HANDLE
			SyncLock adapterLock
				If (purgemask And FT_PURGE_RX) <> 0 Then openChannel.Rx.Clear()
			End SyncLock
			Return FT_STATUS.FT_OK
		End Function

		Public Function Read(ByVal dataBuffer() As Byte, ByVal numBytesToRead As UInt32, ByRef numBytesRead As UInt32) As FT_STATUS
			If Not IsOpen Then Return FT_STATUS.FT_INVALID_HANDLE
			SyncLock adapterLock
				numBytesRead = CUInt(Math.Min(Math.Min(numBytesToRead, CUInt(dataBuffer.Length)), CUInt(openChannel.Rx.Count)))
				openChannel.Rx.CopyTo(0, dataBuffer, 0, CInt(numBytesRead))
				openChannel.Rx.RemoveRange(0, CInt(numBytesRead))
			End SyncLock
			Return FT_STATUS.FT_OK
		End Function

		''' <summary>
		''' Runs the MPSSE commands at once and queues every byte they answer with. Pin commands,
		''' clock divisor and clock options, send-immediate, and the byte and bit clocking commands
		''' are taken; any other opcode is answered as a bad command, &amp;HFA and the opcode.
		''' </summary>
		Public Function Write(ByVal dataBuffer() As Byte, ByVal numBytesToWrite As Integer, ByRef numBytesWritten As UInt32) As FT_STATUS
			If Not IsOpen Then Return FT_STATUS.FT_INVALID_HANDLE
			SyncLock adapterLock
				Dim ch As AdapterChannel = openChannel
				Dim i As Integer = 0
				While i < numBytesToWrite
					Dim opcode As Byte = dataBuffer(i)
					Select Case opcode
						Case &H80 ' set low bus: value, direction
							ch.SetLowBus(dataBuffer(i + 1))
							i += 3
						Case &H82 ' set high bus: value, direction
							ch.HighBus = dataBuffer(i + 1)
							i += 3
						Case &H81
							ch.Rx.Add(ch.LowBus)
							i += 1
						Case &H83
							ch.Rx.Add(ch.HighBus)
							i += 1
						Case &H86 ' clock divisor: low, high
							i += 3
						Case &H84, &H85, &H87, &H8A, &H8B, &H8C, &H8D, &H96, &H97
							i += 1
						Case Else
							If opcode < &H80 AndAlso (opcode And &H40) = 0 AndAlso (opcode And &H30) <> 0 Then
								i = ch.Clock(dataBuffer, i)
							Else
								ch.Rx.Add(&HFA)
								ch.Rx.Add(opcode)
								i += 1
							End If
					End Select
				End While
			End SyncLock
			numBytesWritten = CUInt(numBytesToWrite)
			Return FT_STATUS.FT_OK
		End Function

		''' <summary>
		''' One MPSSE channel: its pins, its receive queue and, on channel A, the chip on the bus.
		''' </summary>
		Private Class AdapterChannel
			Public ReadOnly SerialNumber As String
			Public ReadOnly Description As String
			Public ReadOnly Rx As New List(Of Byte)
			Public LowBus As Byte = &HFF
			Public HighBus As Byte = &HFF
			Private ReadOnly busChip As BeamformerChip
			Private ReadOnly frame As New List(Of Byte)

			Public Sub New(ByVal serialNumber As String, ByVal description As String, ByVal busChip As BeamformerChip)
				Me.SerialNumber = serialNumber
				Me.Description = description
				Me.busChip = busChip
			End Sub

			Private ReadOnly Property Selected As Boolean
				Get
					Return busChip IsNot Nothing AndAlso (LowBus And CHIP_SELECT_MASK) = 0
				End Get
			End Property

			''' <summary>
			''' Chip select going low starts a frame; going high hands the frame to the chip.
			''' </summary>
			Public Sub SetLowBus(ByVal value As Byte)
				Dim wasSelected As Boolean = Selected
				LowBus = value
				If Selected And Not wasSelected Then
					frame.Clear()
				ElseIf wasSelected And Not Selected Then
					busChip.Commit(frame, strapAddress())
				End If
			End Sub

			''' <summary>
			''' The chip's address pins A0 to A3 are low-bus bits 4, 6, 5 and 7.
			''' </summary>
			Private Function strapAddress() As Byte
				Return CByte(((LowBus >> 4) And 1) Or (((LowBus >> 6) And 1) << 1) Or (((LowBus >> 5) And 1) << 2) Or (((LowBus >> 7) And 1) << 3))
			End Function

			''' <summary>
			''' Runs the clocking command at index i and returns the index after it. Bytes clocked out
			''' while chip select is low join the frame; a reading command answers what the chip drives,
			''' or &amp;HFF from the idle data line. Bit commands only pulse the clock.
			''' </summary>
			Public Function Clock(ByVal data() As Byte, ByVal i As Integer) As Integer
				Dim opcode As Byte = data(i)
				Dim writes As Boolean = (opcode And &H10) <> 0
				Dim reads As Boolean = (opcode And &H20) <> 0
				If (opcode And &H2) <> 0 Then
					If reads Then Rx.Add(&HFF)
					Return i + 2 + If(writes, 1, 0)
				End If

				Dim count As Integer = data(i + 1) + (CInt(data(i + 2)) << 8) + 1
				Dim start As Integer = frame.Count
				If Selected Then
					For k As Integer = 0 To count - 1
						frame.Add(If(writes, data(i + 3 + k), CByte(0)))
					Next
				End If
				If reads Then
					For k As Integer = 0 To count - 1
						Rx.Add(If(Selected, busChip.Answer(frame, start + k, strapAddress()), CByte(&HFF)))
					Next
				End If
				Return i + 3 + If(writes, count, 0)
			End Function
		End Class

		''' <summary>
		''' The chip: 128 registers and the phase/gain LUT of each polarisation and channel. Frames start
		''' with a command byte whose top three bits are the mode: 0 register read, 1 register write,
		''' 2 global LUT write, 3 global register write, 4 and 5 fast-beam steering, 6 LUT write, 7 LUT
		''' read. Local frames carry the chip address in byte 1. Register words go high byte first;
		''' several words or LUT pairs in a frame go to the following registers or channels.
		''' </summary>
		Private Class BeamformerChip
			Private Const CHIP_ID_REGISTER As Integer = 8
			Private ReadOnly registers(127) As UInt16
			Private ReadOnly phase(2 * 4 * 1024 - 1) As Byte
			Private ReadOnly gain(2 * 4 * 1024 - 1) As Byte

			''' <summary>
			''' Byte index of the frame as the chip drives it: 0 on the three header bytes of a read
			''' addressed to it, then the register words or the phase/gain pairs.
			''' </summary>
			Public Function Answer(ByVal frame As List(Of Byte), ByVal index As Integer, ByVal address As Byte) As Byte
				If frame.Count < 3 OrElse (frame(1) And &H7F) <> address Then Return &HFF
				Dim mode As Integer = frame(0) >> 5
				If mode <> 0 AndAlso mode <> 7 Then Return &HFF
				If index < 3 Then Return 0

				Dim item As Integer = (index - 3) \ 2
				Dim highByte As Boolean = ((index - 3) Mod 2) = 0
				If mode = 0 Then
					Dim word As UInt16 = readRegister((frame(2) + item) And &H7F)
					Return CByte(If(highByte, word >> 8, word And &HFF))
				Else
					Dim entry As Integer = lutIndex(frame(0), frame(2), item)
					Return If(highByte, phase(entry), gain(entry))
				End If
			End Function

			Public Sub Commit(ByVal frame As List(Of Byte), ByVal address As Byte)
				If frame.Count < 2 Then Return
				Dim addressed As Boolean = (frame(1) And &H7F) = address
				Select Case frame(0) >> 5
					Case 1 ' command, chip address, register, words
						If addressed AndAlso frame.Count > 2 Then writeRegisters(frame(2), frame, 3)
					Case 3 ' command, register, words: every chip
						writeRegisters(frame(1), frame, 2)
					Case 6 ' command, chip address, LUT address, phase/gain pairs
						If addressed AndAlso frame.Count > 2 Then writeLut(frame(0), frame(2), frame, 3)
					Case 2 ' command, LUT address, phase/gain pairs: every chip
						writeLut(frame(0), frame(1), frame, 2)
				End Select
			End Sub

			Private Sub writeRegisters(ByVal register As Integer, ByVal frame As List(Of Byte), ByVal first As Integer)
				For k As Integer = first To frame.Count - 2 Step 2
					registers((register + (k - first) \ 2) And &H7F) = CUShort((CInt(frame(k)) << 8) Or frame(k + 1))
				Next
			End Sub

			Private Sub writeLut(ByVal command As Byte, ByVal lutAddressLow As Byte, ByVal frame As List(Of Byte), ByVal first As Integer)
				For k As Integer = first To frame.Count - 2 Step 2
					Dim entry As Integer = lutIndex(command, lutAddressLow, (k - first) \ 2)
					phase(entry) = frame(k)
					gain(entry) = frame(k + 1)
				Next
			End Sub

			''' <summary>
			''' Command bits 4..3 are the channel, bit 2 the polarisation, bits 1..0 LUT address bits
			''' 9..8. The item-th pair of a frame goes to the item-th channel after it.
			''' </summary>
			Private Shared Function lutIndex(ByVal command As Byte, ByVal lutAddressLow As Byte, ByVal item As Integer) As Integer
				Dim channel As Integer = ((command >> 3) And 3) + item
				Dim lutAddress As Integer = (((command And 3) << 8) Or lutAddressLow) + channel \ 4
				Return ((((command >> 2) And 1) * 4 + channel Mod 4) * 1024) + (lutAddress And &H3FF)
			End Function

			Private Function readRegister(ByVal register As Integer) As UInt16
				If register = CHIP_ID_REGISTER Then Return chipId()
				Return registers(register)
			End Function

			''' <summary>
			''' The ID fields of the part named by the environment variable FTD2XX_STANDIN_PART
			''' (F5268_2P5, F5288_2P5 or F6506_2P5), F5268_2P5 when it is not set. Register 8 keeps
			''' them whatever is written to it.
			''' </summary>
			Private Shared Function chipId() As UInt16
				' ID_CLASS, ID_FREQ, BASE_REV, METAL_REV, VARIANTS
				Dim idFields() As Integer
				Select Case Environment.GetEnvironmentVariable("FTD2XX_STANDIN_PART")
					Case "F5288_2P5"
						idFields = {0, 1, 3, 0, 0}
					Case "F6506_2P5"
						idFields = {0, 3, 4, 0, 0}
					Case Else
						idFields = {0, 0, 3, 0, 0}
				End Select
				Return CUShort((idFields(0) << 12) Or (idFields(1) << 8) Or (idFields(2) << 4) Or (idFields(3) << 2) Or idFields(4))
			End Function
		End Class

	End Class

End Namespace
