Option Explicit On

Imports F5xx8_DLL.FTD2XX


''' <summary>
''' Wraps the D2XX FTDI class: finds and opens one adapter that matches model, description and
''' optional serial, then sends MPSSE command frames to it. Methods throw System.Exception on any
''' non-OK status, so callers never need to check return codes.
''' </summary>
Public Class MilaTia
	Inherits FTDI

	Private _ftdiInstance As FTDI

	Private _LATENCY As Byte
	''' <summary>
	''' LATENCY, RX_TIMEOUT, TX_TIMEOUT, WRITE_MASK and DEADMAN_TIMEOUT are filled by
	''' setFtdiDefaults in both constructors.
	''' </summary>
	Property LATENCY As Byte
		Get
			Return _LATENCY
		End Get
		Set(value As Byte)
			_LATENCY = value
		End Set
	End Property

	Private _RX_TIMEOUT As Byte
	Property RX_TIMEOUT As Byte
		Get
			Return _RX_TIMEOUT
		End Get
		Set(value As Byte)
			_RX_TIMEOUT = value
		End Set
	End Property
	
	Private _TX_TIMEOUT As Byte
	Property TX_TIMEOUT As Byte
		Get
			Return _TX_TIMEOUT
		End Get
		Set(value As Byte)
			_TX_TIMEOUT = value
		End Set
	End Property

	Private _WRITE_MASK As Byte
	Property WRITE_MASK As Byte
		Get
			Return _WRITE_MASK
		End Get
		Set(value As Byte)
			_WRITE_MASK = value
		End Set
	End Property

	Private _DEADMAN_TIMEOUT As UInt32
	Property DEADMAN_TIMEOUT As UInt32
		Get
			Return _DEADMAN_TIMEOUT
		End Get
		Set(value As UInt32)
			_DEADMAN_TIMEOUT = value
		End Set
	End Property

	''' <summary>
	''' Input for the configuring constructor. FT_DESIRED_SERIAL is copied only when
	''' FT_SPECIFY_SERIAL_NUMBER is True.
	''' </summary>
	Structure FTDI_BOARD_CONFIGURATION
		Public FT_MODEL As FT_DEVICE
		''' <summary>
		''' AUTOMATIC takes the first device of FT_MODEL. UNDEFINED reaches Case Else in the
		''' matching loops, so that device is skipped.
		''' </summary>
		Public FT_DESCRIPTION As CALTERO
		Public FT_SPECIFY_PRODUCT_DESCRIPTION As Boolean
		Public FT_PRODUCT_DESCRIPTION As String
		Public FT_SPECIFY_SERIAL_NUMBER As Boolean
		Public FT_DESIRED_SERIAL As String
	End Structure

	'*****************************************************************************
	' FT2232H-based modules
	'*****************************************************************************
	Enum CALTERO
		''' <summary>
		''' Members are single bits, but the matching code compares with equality, so an OR of two
		''' members matches no case.
		''' </summary>
		UNDEFINED = 0
		AUTOMATIC = 1
		FT2232H_MINIMODULE_A = 2
		FT2232H_MINIMODULE_B = 4
		DUAL_RS232_HS_A = 8
		DUAL_RS232_HS_B = 16
		DUAL_RS232_A = 32
		DUAL_RS232_B = 64
		FT_ZALNORIA_4_CHIP_UWB_BOARD = 128
	End Enum
	'*****************************************************************************

	Public Const FLUSH As Byte = &H87

	Private Const DEFAULT_LATENCY As Byte = 8
	Private Const DEFAULT_RX_TIMEOUT As Byte = 50
	Private Const DEFAULT_TX_TIMEOUT As Byte = 50
	Private Const DEFAULT_WRITE_MASK As Byte = 255
	''' <summary>
	''' Applied as 500 to the UInt32 DEADMAN_TIMEOUT property.
	''' </summary>
	Private Const DEFAULT_DEADMAN_TIMEOUT As Integer = 500

	'****************************************************************************
	' FTDI MPSSE command values.
	'****************************************************************************
	Public Const FT_BAUD_300 As UInt32 = 300
	Public Const FT_BAUD_600 As UInt32 = 600
	Public Const FT_BAUD_1200 As UInt32 = 1200
	Public Const FT_BAUD_2400 As UInt32 = 2400
	Public Const FT_BAUD_4800 As UInt32 = 4800
	Public Const FT_BAUD_9600 As UInt32 = 9600
	Public Const FT_BAUD_14400 As UInt32 = 14400
	Public Const FT_BAUD_19200 As UInt32 = 19200
	Public Const FT_BAUD_38400 As UInt32 = 38400
	Public Const FT_BAUD_57600 As UInt32 = 57600
	Public Const FT_BAUD_115200 As UInt32 = 115200
	Public Const FT_BAUD_230400 As UInt32 = 230400
	Public Const FT_BAUD_460800 As UInt32 = 460800
	Public Const FT_BAUD_921600 As UInt32 = 921600

	''' <summary>
	''' Purges both the receive and transmit queues.
	''' </summary>
	Public Const FT_PURGE_ALL As Byte = 3

	' 2232H commands
	Public Const FT_MPSSE_WR_BYTES_CMD_FALLING_CLOCK_EDGE_NO_READ_MSB_FIRST As Byte = &H11
	Public Const FT_MPSSE_WR_BYTES_CMD_RISING_CLOCK_EDGE_NO_READ_MSB_FIRST As Byte = &H10
	Public Const FT_MPSSE_WR_BYTES_CMD_FALLING_CLOCK_EDGE_WITH_READ_MSB_FIRST As Byte = &H31
	Public Const FT_MPSSE_WR_BYTES_CMD_RISING_CLOCK_EDGE_WITH_READ_MSB_FIRST As Byte = &H34

	Public Const FT_MPSSE_WR_BYTES_CMD_FALLING_CLOCK_EDGE_NO_READ_LSB_FIRST As Byte = &H19
	Public Const FT_MPSSE_WR_BYTES_CMD_RISING_CLOCK_EDGE_NO_READ_LSB_FIRST As Byte = &H18
	Public Const FT_MPSSE_WR_BYTES_CMD_FALLING_CLOCK_EDGE_WITH_READ_LSB_FIRST As Byte = &H39
	Public Const FT_MPSSE_WR_BYTES_CMD_RISING_CLOCK_EDGE_WITH_READ_LSB_FIRST As Byte = &H3C

	'bit commands
	Public Const FT_MPSSE_WR_BITS_CMD_FALLING_CLOCK_EDGE_NO_READ_MSB_FIRST As Byte = &H13
	Public Const FT_MPSSE_WR_BITS_CMD_RISING_CLOCK_EDGE_NO_READ_MSB_FIRST As Byte = &H12
	Public Const FT_MPSSE_WR_BITS_CMD_FALLING_CLOCK_EDGE_WITH_READ_MSB_FIRST As Byte = &H33
	Public Const FT_MPSSE_WR_BITS_CMD_RISING_CLOCK_EDGE_WITH_READ_MSB_FIRST As Byte = &H36

	Public Const FT_MPSSE_WR_BITS_CMD_FALLING_CLOCK_EDGE_NO_READ_LSB_FIRST As Byte = &H1B
	Public Const FT_MPSSE_WR_BITS_CMD_RISING_CLOCK_EDGE_NO_READ_LSB_FIRST As Byte = &H1A
	Public Const FT_MPSSE_WR_BITS_CMD_FALLING_CLOCK_EDGE_WITH_READ_LSB_FIRST As Byte = &H3B
	Public Const FT_MPSSE_WR_BITS_CMD_RISING_CLOCK_EDGE_WITH_READ_LSB_FIRST As Byte = &H3E


	Public Const FT_MPSSE_FAILCODE As Byte = &HFA
	Public Const FT_MPSSE_TEST_FAILCODE As Integer = 10
	Public Const FT_MPSSE_TEST_FAILCODE2 As Integer = &HAB

	Public Const FT_MPSSE_SET_GPIO_LOW_COMMAND As Byte = &H80
	Public Const FT_MPSSE_SET_GPIO_HIGH_COMMAND As Byte = &H82

	Public Const FT_MPSSE_GET_GPIO_LOW_COMMAND As Byte = &H81
	Public Const FT_MPSSE_GET_GPIO_HIGH_COMMAND As Byte = &H83

	Public Const FT_MPSSE_DISABLE_LOOPBACK_COMMAND As Byte = &H85
	Public Const FT_MPSSE_ENABLE_LOOPBACK_COMMAND As Byte = &H84

	Public Const FT_MPSSE_CLOCK_DIVIDER_COMMAND As Byte = &H86

	Public Const FT_MPSSE_DISABLE_CLOCK_DIVIDE_BY_FIVE_COMMAND As Byte = &H8A
	Public Const FT_MPSSE_ENABLE_CLOCK_DIVIDE_BY_FIVE_COMMAND As Byte = &H8B

	Public Const FT_MPSSE_DISABLE_ADAPTIVE_CLOCKING_COMMAND As Byte = &H97
	Public Const FT_MPSSE_ENABLE_ADAPTIVE_CLOCKING_COMMAND As Byte = &H96

	Public Const FT_MPSSE_DISABLE_THREE_PHASE_CLOCKING_COMMAND As Byte = &H8D
	Public Const FT_MPSSE_ENABLE_THREE_PHASE_CLOCKING_COMMAND As Byte = &H8C

	''' <summary>
	''' Same value as FLUSH, which sendMpsseCommand appends to every frame.
	''' </summary>
	Public Const FT_MPSSE_FLUSH_COMMAND As Byte = &H87
	'****************************************************************************

	'****************************************************************************
	Public Const WAIT_ABANDONED As Byte = &H80
	''' <summary>
	''' These mirror the Win32 wait result codes.
	''' </summary>
	Public Const WAIT_FAILED As UInt32 = &HFFFFFFFFUI  ' ((DWORD)0xFFFFFFFFL)
	Public Const WAIT_OBJECT_0 As Byte = 0 ' ((0) + 0)
	Public Const WAIT_TIMEOUT As UInt32 = &H102
	'****************************************************************************

	Public FT_DESIRED_SERIAL As String = ""
	Protected FT_SERIAL As String = ""

	Protected FT_DEVICE_COUNT As UInt32 = 0
	Public FT_SPECIFY_SERIAL_NUMBER As Boolean = False
	Public FT_SPECIFY_PRODUCT_DESCRIPTION As Boolean = False
	Public FT_PRODUCT_DESCRIPTION As String = ""
	Protected FT_DESCRIPTION As CALTERO          '/* E.g. "FT2232H MiniModule A" */
	Protected FT_MODEL As FT_DEVICE                                     '// E.g FT_DEVICE.FT_DEVICE_2232H or FT_DEVICE_4232H or ...
	Private deviceCount As UInt32 = 0
	Private searchForSpecificSn As Boolean = False

	Private _configuration As FTDI_BOARD_CONFIGURATION

	Private ftStatus As FT_STATUS

	Public Sub New()
		setFtdiDefaults()
	End Sub

	''' <summary>
	''' Defaults are set first, so fields not copied here keep their default values.
	''' </summary>
	Public Sub New(ByRef configuration As FTDI_BOARD_CONFIGURATION)
		setFtdiDefaults()

		FT_MODEL = configuration.FT_MODEL
		FT_DESCRIPTION = configuration.FT_DESCRIPTION

		FT_SPECIFY_PRODUCT_DESCRIPTION = configuration.FT_SPECIFY_PRODUCT_DESCRIPTION
		FT_PRODUCT_DESCRIPTION = configuration.FT_PRODUCT_DESCRIPTION

		If configuration.FT_SPECIFY_SERIAL_NUMBER Then
			FT_SPECIFY_SERIAL_NUMBER = True
			FT_DESIRED_SERIAL = configuration.FT_DESIRED_SERIAL
		End If
	End Sub

	Public Sub setFtdiDefaults()
		LATENCY = DEFAULT_LATENCY
		RX_TIMEOUT = DEFAULT_RX_TIMEOUT
		TX_TIMEOUT = DEFAULT_TX_TIMEOUT
		WRITE_MASK = DEFAULT_WRITE_MASK
		DEADMAN_TIMEOUT = DEFAULT_DEADMAN_TIMEOUT
	End Sub

	'*****************************************************************************
	Public Sub Open()
		' Serial match wins over description. If a serial is specified, the device is opened by
		' that serial. Otherwise it is opened by the description of the node the search loop
		' stopped on.
		Dim ftStatus As FT_STATUS
		Dim k As UInt32

		FT_DEVICE_COUNT = 0
		ftStatus = GetNumberOfDevices(FT_DEVICE_COUNT)
		If ftStatus <> FT_STATUS.FT_OK Then
			Throw New System.Exception("MilaTia.vb Call to FTD2XX_NET.GetNumberOfDevices returned error " & ftStatus.ToString())
		End If

		If FT_DEVICE_COUNT = 0 Then
			Throw New Exception("No FTDI devices on the bus")
		End If

		' FT_DEVICE_COUNT is nonzero here, so FT_DEVICE_COUNT - 1 cannot underflow the UInt32.
		Dim ftdiDeviceList(FT_DEVICE_COUNT - 1) As FT_DEVICE_INFO_NODE
		ftStatus = GetDeviceList(ftdiDeviceList)
		If ftStatus <> FT_STATUS.FT_OK Then
			Throw New System.Exception("MilaTia.vb Call to FTD2XX_NET.GetDeviceList returned error " & ftStatus.ToString())
		End If

		Dim typeOkay As Boolean = False
		Dim descriptionOkay As Boolean = False
		Dim serialNumberOkay As Boolean = False
		Dim deviceInfoNode As FT_DEVICE_INFO_NODE = Nothing

		' The loop stops at the first device where type, description and serial all match, leaving
		' deviceInfoNode on that device.
		For Each deviceInfoNode In ftdiDeviceList
			If deviceInfoNode.Type = FT_MODEL Then
				typeOkay = True
				'Check for a description.  Default is to use the first one that we find
				' based on the device model/type.
				If FT_DESCRIPTION = CALTERO.AUTOMATIC Then
					descriptionOkay = True
				Else
					Select Case FT_DESCRIPTION
						Case CALTERO.FT2232H_MINIMODULE_A
							' Description comparisons ignore case.
							If String.Compare(deviceInfoNode.Description, "FT2232H MINIMODULE A", True) = 0 Then
								descriptionOkay = True
							End If

						Case CALTERO.FT2232H_MINIMODULE_B
							If String.Compare(deviceInfoNode.Description, "FT2232H MINIMODULE B", True) = 0 Then
								descriptionOkay = True
							End If

						Case CALTERO.DUAL_RS232_HS_A
							If String.Compare(deviceInfoNode.Description, "DUAL RS232-HS A", True) = 0 Then
								descriptionOkay = True
							End If

						Case CALTERO.DUAL_RS232_HS_B
							If String.Compare(deviceInfoNode.Description, "DUAL RS232-HS B", True) = 0 Then
								descriptionOkay = True
							End If

						Case CALTERO.DUAL_RS232_A
							If String.Compare(deviceInfoNode.Description, "DUAL RS232 A", True) = 0 Then
								descriptionOkay = True
							End If

						Case CALTERO.DUAL_RS232_B
							If String.Compare(deviceInfoNode.Description, "DUAL RS232 B", True) = 0 Then
								descriptionOkay = True
							End If

						Case Else
							'Unhandled device type
							Continue For

					End Select
				End If

				'Check for a specific serial number first
				If FT_SPECIFY_SERIAL_NUMBER AndAlso String.Compare(deviceInfoNode.SerialNumber, FT_DESIRED_SERIAL) = 0 Then
					serialNumberOkay = True
				ElseIf Not FT_SPECIFY_SERIAL_NUMBER Then
					serialNumberOkay = True
				End If

				If typeOkay AndAlso descriptionOkay AndAlso serialNumberOkay Then
					Exit For
				End If
			End If
		Next

		If (Not typeOkay AndAlso descriptionOkay AndAlso serialNumberOkay) Then
			Throw New System.Exception("Unable to locate USB board tha matches the constraints provided")
		End If

		If FT_SPECIFY_SERIAL_NUMBER Then
			ftStatus = OpenBySerialNumber(FT_DESIRED_SERIAL)
			If ftStatus <> FT_STATUS.FT_OK Then
				Throw New System.Exception("MilaTia.vb Call to FTD2XX_NET.OpenBySerialNumber returned error " & ftStatus.ToString())
			End If

		ElseIf FT_SPECIFY_PRODUCT_DESCRIPTION Then
			ftStatus = OpenByDescription(deviceInfoNode.Description)
			If ftStatus <> FT_STATUS.FT_OK Then
				Throw New System.Exception("MilaTia.vb Call to FTD2XX_NET.OpenByDescription returned error " & ftStatus.ToString())
			End If
		Else
			ftStatus = OpenByDescription(deviceInfoNode.Description)
			If ftStatus <> FT_STATUS.FT_OK Then
				Throw New System.Exception("MilaTia.vb Call to FTD2XX_NET.OpenByDescription returned error " & ftStatus.ToString())
			End If
		End If
	End Sub

	Public Sub Close()
		Dim ftStatus As FT_STATUS = FT_Close()
		If ftStatus <> FT_STATUS.FT_OK Then
			Throw New System.Exception("MilaTia.vb: FT_Close call returned " & ftStatus.ToString())
		End If
	End Sub

	Public Sub GetNumberOfConnectedDevices(ByRef connectedDevices As UInt32)
		Dim ftStatus As FT_STATUS = FT_STATUS.FT_OK

		ftStatus = GetNumberOfDevices(connectedDevices)
		If ftStatus <> FT_STATUS.FT_OK Then
			Throw New System.Exception("MilaTia.vb: GetNumberOfDevices call returned " & ftStatus.ToString())
		End If
	End Sub

	''' <summary>
	''' Lists serials of devices of FT_MODEL that are not yet open. Returns an empty array, not
	''' Nothing, when no devices are connected or none match.
	''' </summary>
	Public Function GetSerialNumberArrayConfiguredDeviceType() As String()
		Dim ftStatus As FT_STATUS = FT_STATUS.FT_OK
		Dim numberDevices As UInt32 = 0
		Dim deviceCount As Integer = 0
		GetNumberOfConnectedDevices(numberDevices)
		deviceCount = CType(numberDevices, Integer)

		Dim serialNumber As String()
		ReDim serialNumber(-1)

		If deviceCount > 0 Then
			Dim devices(deviceCount - 1) As FT_DEVICE_INFO_NODE
			ftStatus = GetDeviceList(devices)
			If ftStatus <> FT_STATUS.FT_OK Then
				Throw New System.Exception("MilaTia.vb: GetDeviceList call returned " & ftStatus.ToString())
			End If

			Dim foundDeviceCount As Integer = 0
			Dim deviceInfoNode As FT_DEVICE_INFO_NODE = Nothing
			For Each deviceInfoNode In devices
				Dim typeOkay As Boolean = False
				Dim descriptionOkay As Boolean = False
				Dim serialNumberOkay As Boolean = False

				If deviceInfoNode.Type = FT_MODEL Then
					typeOkay = True
					If FT_DESCRIPTION = CALTERO.AUTOMATIC Then
						descriptionOkay = True
					Else
						' Only FT2232H_MINIMODULE_A, DUAL_RS232_HS_A and DUAL_RS232_HS_B are
						' recognized here. Any other non-AUTOMATIC setting skips every device, so
						' the result is empty.
						Select Case FT_DESCRIPTION
							Case CALTERO.FT2232H_MINIMODULE_A
								If String.Compare(deviceInfoNode.Description, "FT2232H MINIMODULE A", True) = 0 Then
									descriptionOkay = True
								End If

							Case CALTERO.DUAL_RS232_HS_A
								If String.Compare(deviceInfoNode.Description, "DUAL RS232-HS A", True) = 0 Then
									descriptionOkay = True
								End If

							Case CALTERO.DUAL_RS232_HS_B
								If String.Compare(deviceInfoNode.Description, "DUAL RS232-HS B", True) = 0 Then
									descriptionOkay = True
								End If

							Case Else
								'Unhandled device type
								Continue For

						End Select
					End If
					' In D2XX, bit 0 of Flags marks a device that is already open. Such devices
					' are left out.
					If (deviceInfoNode.Flags And &H1) <> &H1 Then
						serialNumberOkay = True

						If typeOkay AndAlso descriptionOkay AndAlso serialNumberOkay Then
							Dim alreadyListed As Boolean = False
							Dim foundSN As String

							' Process new connected Device
							For Each foundSN In serialNumber
								' Only the first eight characters are compared and stored,
								' case-insensitively. Serials sharing that prefix are listed once.
								' A serial shorter than eight characters makes Substring throw.
								If String.Compare(deviceInfoNode.SerialNumber.Substring(0, 8), foundSN, True) = 0 Then
									alreadyListed = True
									Exit For
								End If
							Next

							' alreadyListed is True when the prefix is already in the list. In that
							' case nothing is added.
							If alreadyListed = False Then
								foundDeviceCount += 1

								ReDim Preserve serialNumber(foundDeviceCount - 1)
								serialNumber(foundDeviceCount - 1) = deviceInfoNode.SerialNumber.Substring(0, 8)
							End If
						End If
					End If
				End If
			Next
		End If

		Return serialNumber
	End Function

	''' <summary>
	''' Drains only what was queued when the count was taken. Bytes that arrive afterwards stay in
	''' the queue.
	''' </summary>
	Public Sub flushBuffer()
		'/* First check to see if there are any characters in the reciever buffer of the USB chip.
		' If there are, then read until buffer is empty.  We use a time_out if the number of
		' bytes in the queue are not correct */
		Dim rxQueueCount As UInt32 = 0
		GetNumberRxBytesAvailable(rxQueueCount)
		If rxQueueCount > 0 Then
			Dim bytesReceived As UInt32 = 0
			Dim readData(10000) As Byte
			Array.Clear(readData, 0, readData.Length)

			ftStatus = Read(readData, rxQueueCount, bytesReceived)
			If ftStatus <> FT_STATUS.FT_OK Then
				Throw New System.Exception("MilaTia.vb Call to FTD2XX_NET.Read returned error " & ftStatus.ToString())
			ElseIf bytesReceived < rxQueueCount Then
				Throw New System.Exception("MilaTia.vb Error reading bytes from device.")
			End If
		End If
	End Sub

	Public Sub GetNumberRxBytesAvailable(ByRef rxQueueLength As UInt32)
		Try
			' This sets the class-level ftStatus field, not a local. Only an exception from the
			' call is turned into an error here.
			ftStatus = GetRxBytesAvailable(rxQueueLength)
		Catch ex As Exception
			Throw New System.Exception("MilaTia.vb Call to FTD2XX_NET.GetRxBytesAvailable returned error " & ftStatus.ToString())
		End Try
	End Sub

	''' <summary>
	''' The purge runs before the write, so any reply from an earlier command that was not yet read
	''' is lost.
	''' </summary>
	Public Sub WriteBytes(ByVal writeData As Byte(), byteCount As UInt32)
		Dim ftStatus As FT_STATUS = FT_STATUS.FT_OK
		Dim bytesWritten As UInt32 = 0

		ftStatus = Purge(FT_PURGE_ALL)
		If ftStatus <> FT_STATUS.FT_OK Then
			Throw New System.Exception("MilaTia.vb Call to FTD2XX_NET.Purge returned error " & ftStatus.ToString())
		End If

		ftStatus = Write(writeData, byteCount, bytesWritten)
		If ftStatus <> FT_STATUS.FT_OK Then
			Throw New System.Exception("MilaTia.vb Call to FTD2XX_NET.Write returned error " & ftStatus.ToString())

		ElseIf bytesWritten <> byteCount Then
			Throw New System.Exception(String.Format("MilaTia.vb Unsuccessful FTDI Write command. Number of bytes clocked out {0:D} do not match bytes sent {1:D}", bytesWritten, byteCount))
		End If
	End Sub

	''' <summary>
	''' bytesToRead must be nonzero, because bytesToRead - 1 on a UInt32 zero overflows.
	''' sendMpsseCommand only calls this when responseLength &gt; 0.
	''' </summary>
	Public Function readData(ByVal bytesToRead As UInt32) As Byte()
		Dim ftStatus As FT_STATUS = FT_STATUS.FT_OK
		Dim rxBufferCounter As UInt32 = 0
		' The timeout counts polls, not time. A poll that finds data sleeps 1 ms, and an empty
		' poll only yields with Sleep(0). Up to 50000 data polls therefore take at least about 50
		' seconds.
		Dim rxTimeoutCount As UInt32 = 50000
		Dim readTimeoutError As Boolean = False
		Dim rxBytes As UInt32 = 0
		Dim bytesReceived As UInt32 = 0
		Dim rxBytesTot As UInt32 = 0

		ReDim readData(bytesToRead - 1)

		'Keep reading data until requested number of bytes is received or
		' rxTimeoutCount is reached
		While bytesReceived < bytesToRead AndAlso Not readTimeoutError
			System.Threading.Thread.Sleep(0)
			GetNumberRxBytesAvailable(rxBytes)
			System.Threading.Thread.Sleep(0)

			If rxBytes > 0 Then
				bytesReceived = 0
				ftStatus = Read(readData, rxBytes, bytesReceived)

				If ftStatus <> FT_STATUS.FT_OK Then
					Throw New System.Exception("MilaTia.vb Call to FTD2XX_NET.Read returned error " & ftStatus.ToString())

				End If

				' A chunk larger than the request is left out of rxBytesTot. That leads to the
				' short-read exception below.
				If bytesReceived <= bytesToRead Then
					rxBytesTot += bytesReceived
				End If

				rxBufferCounter += 1

				If rxBufferCounter >= rxTimeoutCount Then
					readTimeoutError = True 'Exit the while loop
				Else
					System.Threading.Thread.Sleep(1)
				End If

			Else
				If rxBufferCounter >= rxTimeoutCount Then
					readTimeoutError = True 'Exit the while loop
				Else
					rxBufferCounter += 1
				End If
			End If
		End While

		If rxBytesTot < bytesToRead Then
			Throw New System.Exception("MilaTia.vb Error reading bytes from device.")
		End If

		Return readData
	End Function

	'Form to write and read to the FTDI drive.
	'Function to write one byte.  Good for getting single byte read indexes.
	Public Sub sendMpsseCommand(ByRef command As Byte, ByRef dataArray As Byte(),
								ByRef responseLength As UInt32, ByRef responseData As Byte())
		Dim ftStatus As FT_STATUS = FT_STATUS.FT_OK
		Dim bytesReceived As UInt32 = 0
		Dim rxBytes As UInt32 = 0
		Dim rxBufferCounter As UInt32 = 0
		Dim rxTimeoutCount As UInt32 = 50000
		Dim readTimeoutError As Boolean = False
		Dim totalRxBytes As UInt32 = 0
		Dim writeData As Byte()

		' The frame is the command, then dataArray, then FLUSH. With two data bytes, the upper
		' bound is 3 and the frame is four bytes: [command, b0, b1, &H87].
		ReDim writeData(dataArray.Length + 1)
		Array.Clear(writeData, 0, writeData.Length)
		writeData(0) = command

		If dataArray.Length <> 0 Then
			Array.Copy(dataArray, 0, writeData, 1, dataArray.Length)
		End If

		writeData(dataArray.Length + 1) = FLUSH
		' Stale bytes must be cleared before the write. Otherwise they would be read back as this
		' command's response.
		flushBuffer()
		'Flush buffer before writing command data. We are not interested in anything in the buffer This also clears the response buffer when we have no commands with a reply and we only flush

		'Now read the buffer for the reply, and extract the data;
		'Flush the receiver buffer of all data previous to the reading of this MPSSE command.
		'We will throw a system exception if the require number of bytes was not received.
		Dim writeLength As UInt32 = 0 'Returns the number of bytes written per call to WriteBuff

		ftStatus = Write(writeData, writeData.Length, writeLength)
		If ftStatus <> FT_STATUS.FT_OK Then
			Throw New System.Exception("MilaTia.vb Call to FTD2XX_NET.Write returned error " & ftStatus.ToString())

		ElseIf writeData.Length <> writeLength Then
			Throw New System.Exception("MilaTia.vb sendMpsseCommand Bytes written does not match desired write length.")

		End If

		' responseLength = 0 means no reply is expected. Anything that arrives anyway is drained
		' so it does not corrupt the next command's response.
		If responseLength > 0 Then
			responseData = Me.readData(responseLength)
		Else
			GetNumberRxBytesAvailable(rxBytes)

			' This should not happen, but if the MPSSE did accidently send us the flush data
			' clean up... 'Clean up the UARTS input buffer of all FLUSH 8Ah characters following
			If rxBytes > 0 Then
				flushBuffer()
			End If
		End If
	End Sub

	''' <summary>
	''' Sends two MPSSE commands in one six-byte write, high byte first and then low byte. No FLUSH
	''' byte is appended.
	''' </summary>
	Public Sub setMpsseGpioHighAndLowByte(highBusVal As Byte, highBusDir As Byte,
											lowBusVal As Byte, lowBusDir As Byte)

		'Form to write and read to the FTDI drive.
		'Function to write one byte.  Good for getting single byte read indexes.
		Dim ftStatus As FT_STATUS = FT_STATUS.FT_OK
		Dim writeData(5) As Byte
		Dim readData(0) As Byte
		writeData(0) = FT_MPSSE_SET_GPIO_HIGH_COMMAND
		writeData(1) = highBusVal   ' / bus data
		writeData(2) = highBusDir   ' // bus direction
		writeData(3) = FT_MPSSE_SET_GPIO_LOW_COMMAND
		writeData(4) = lowBusVal    ' / bus data
		writeData(5) = lowBusDir    '// bus direction

		flushBuffer()

		'//Now read the buffer for the reply, and extract the data.
		'//Flush the receiver buffer of all data previous to the reading of this MPSSE command
		'//We will throw a system exception if the require number of byteas was not received.
		Dim readLength As UInt32 = 0 'Returns the number of bytes read from the rx buffer.
		Dim writeLength As UInt32 = 0 'Returns the number of bytes written per call to WriteBuff

		ftStatus = Write(writeData, writeData.Length, writeLength)
		If ftStatus <> FT_STATUS.FT_OK Then
			Throw New System.Exception("MilaTia.vb Call to FTD2XX_NET.Write returned error " & ftStatus.ToString())

		ElseIf writeData.Length <> writeLength Then
			Throw New System.Exception("MilaTia.vb sendMpsseCommand Bytes written does not match desired write length.")

		End If
		' readLength is always 0 here, so no reply is read. Only stray input is drained.
		If readLength > 0 Then
			readData = Me.readData(readLength)
		Else
			Dim rxBytes As UInt32 = 0
			GetNumberRxBytesAvailable(rxBytes)

			If rxBytes > 0 Then 'This should not happen, but if the MPSSE did accidently send us the flush data
				flushBuffer()
			End If
		End If
	End Sub

	Public Sub setMpsseFlushBufferToHost()
		Dim responseLength As UInt32 = 0
		Dim writeData(-1) As Byte
		Dim readData(-1) As Byte
		' responseLength is 0, so no reply is read.
		sendMpsseCommand(FT_MPSSE_FLUSH_COMMAND, writeData, responseLength, readData)
	End Sub

	'Form to write and read to the FTDI drive.
	'Function to write one byte.  Good for getting single byte read indexes.
	Public Sub setMpsseGpioHighByte(busVal As Byte, busDir As Byte)

		Dim writeData(1) As Byte
		Dim readData(0) As Byte
		writeData(0) = busVal
		writeData(1) = busDir

		'Now read the buffer for the reply, and extract the data.
		'Flush the receiver buffer of all data previous to the reading of this MPSSE command
		'We will throw a system exception if the require number of byteas was not received.
		Dim readLength As UInt32 = 0 'Returns the number of bytes read from the rx buffer.
		' The resulting frame is [&H82, busVal, busDir, FLUSH].
		sendMpsseCommand(FT_MPSSE_SET_GPIO_HIGH_COMMAND, writeData, readLength, readData)
	End Sub

	Public Sub getMpsseGpioHighByte(ByRef busVal As Byte)
		'Form to write and read to the FTDI drive.
		'Function to write one byte.  Good for getting single byte read indexes.
		Dim emptyByteArray(-1) As Byte
		Dim readData(0) As Byte

		' The GPIO read command returns one byte of pin state. readData is then replaced by the
		' array returned from readData(1).
		Dim readLength As UInt32 = 1
		sendMpsseCommand(FT_MPSSE_GET_GPIO_HIGH_COMMAND, emptyByteArray, readLength, readData)
		busVal = readData(0)

	End Sub

	'Form to write and read to the FTDI drive.
	'Function to write one byte.  Good for getting single byte read indexes.
	Public Sub getMpsseGpioLowByte(ByRef busVal As Byte)
		Dim emptyByteArray(-1) As Byte
		Dim readData(0) As Byte

		Dim readLength As UInt32 = 1
		sendMpsseCommand(FT_MPSSE_GET_GPIO_LOW_COMMAND, emptyByteArray, readLength, readData)
		busVal = readData(0)
	End Sub

	'Form to write and read to the FTDI drive.
	'Function to write one byte.  Good for getting single byte read indexes.
	Public Sub setMpsseGpioLowByte(busVal As Byte, busDir As Byte)

		'Now read the buffer for the reply, and extract the data.
		'Flush the receiver buffer of all data previous to the reading of this MPSSE command
		'We will throw a system exception if the require number of byteas was not received.
		Dim readLength As UInt32 = 0 'Returns the number of bytes read from the rx buffer.
		Dim writeData(1) As Byte
		Dim readData(0) As Byte

		writeData(0) = busVal
		writeData(1) = busDir
		sendMpsseCommand(FT_MPSSE_SET_GPIO_LOW_COMMAND, writeData, readLength, readData)
	End Sub

	Public Sub setMpsseDisableLoopback()
		Dim writeData(1) As Byte
		Dim readData(0) As Byte

		Dim readLength As UInt32 = 0
		' writeData(1) is two zero bytes, so the frame is the command, two zero bytes, then FLUSH.
		sendMpsseCommand(FT_MPSSE_DISABLE_LOOPBACK_COMMAND, writeData, readLength, readData)
	End Sub

	Public Sub setMpsseEnableLoopback()
		' An array with bound 0 holds one zero byte. The frame sent is the command, one zero byte,
		' then FLUSH.
		Dim writeData(0) As Byte
		Dim readData(0) As Byte
		Dim readLength As UInt32 = 0
		sendMpsseCommand(FT_MPSSE_ENABLE_LOOPBACK_COMMAND, writeData, readLength, readData)
	End Sub

	Public Sub setMpsseDisableClockDivideByFive()
		Dim writeData(0) As Byte
		Dim readData(0) As Byte
		Dim readLength As UInt32 = 0
		sendMpsseCommand(FT_MPSSE_DISABLE_CLOCK_DIVIDE_BY_FIVE_COMMAND, writeData, readLength, readData)
	End Sub

	Public Sub setMpsseEnableClockDivideByFive()
		Dim writeData(0) As Byte
		Dim readData(0) As Byte
		Dim readLength As UInt32 = 0
		sendMpsseCommand(FT_MPSSE_ENABLE_CLOCK_DIVIDE_BY_FIVE_COMMAND, writeData, readLength, readData)
	End Sub

	Public Sub setMpsseDisableAdaptiveClocking()
		Dim writeData(0) As Byte
		Dim readData(0) As Byte
		Dim readLength As UInt32 = 0
		sendMpsseCommand(FT_MPSSE_DISABLE_ADAPTIVE_CLOCKING_COMMAND, writeData, readLength, readData)
	End Sub

	Public Sub setMpsseEnableAdaptiveClocking()
		Dim writeData(0) As Byte
		Dim readData(0) As Byte
		Dim readLength As UInt32 = 0
		sendMpsseCommand(FT_MPSSE_ENABLE_ADAPTIVE_CLOCKING_COMMAND, writeData, readLength, readData)
	End Sub

	Public Sub setMpsseDisableThreePhaseClocking()
		Dim writeData(0) As Byte
		Dim readData(0) As Byte
		Dim readLength As UInt32 = 0
		sendMpsseCommand(FT_MPSSE_DISABLE_THREE_PHASE_CLOCKING_COMMAND, writeData, readLength, readData)
	End Sub

	Public Sub setMpsseEnableThreePhaseClocking()
		Dim writeData(0) As Byte
		Dim readData(0) As Byte
		Dim readLength As UInt32 = 0
		sendMpsseCommand(FT_MPSSE_ENABLE_THREE_PHASE_CLOCKING_COMMAND, writeData, readLength, readData)
	End Sub

End Class
