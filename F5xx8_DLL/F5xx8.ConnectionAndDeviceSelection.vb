' Connects the F5xx8 driver to two FTDI MPSSE SPI adapters, a main one and a level-shifter one,
' and selects which device variant's defaults apply. InstantiateIoInterface builds both adapters
' from board configurations and sets their GPIO idle bytes, and the Open overloads later close,
' rebuild or reuse them before opening and optionally calling ConfigurePort. SetDevice records the
' variant in pvt_device and loads its defaults, which SetDeviceDefaults and ProgramDeviceDefaults
' reapply from that stored value. SpiWriteReadTest and AutoDetectDevice both need an open main
' adapter, since they check the link by writing patterns to the spare register and reading them
' back.
Imports System.ComponentModel
Imports System.Windows.Forms
Imports F5xx8_DLL.F5xx8_DLL
Imports F5xx8_DLL.MilaTia.FtdiMpsseSpi

Partial Public Class F5xx8
    Implements INotifyPropertyChanged

    ''' <summary>
    ''' Idle output bytes for the main adapter's high and low buses, filled by
    ''' CalculateGpioDefaultIdleValues before InstantiateIoInterface copies them into the adapter.
    ''' </summary>
    Protected PORT_C_IDLE_VALUE As Byte
    Protected PORT_D_IDLE_VALUE As Byte
#Region "Device Specs"

    ''' <summary>
    ''' Text returned by GetDeviceInfo for both supply variants of this part; it differs from
    ''' F5288_DEVICE_INFO only in the name and frequency range lines.
    ''' </summary>
    Public Const F5268_DEVICE_INFO As String = "F5268" & vbCrLf &
    "Dual 4-Ch Tx/Rx Active Beamforming IC" & vbCrLf &
    "24.25GHz - 27.5GHz" & vbCrLf & vbCrLf &
    "-40C to +95C Operating Temperature" & vbCrLf & vbCrLf &
    "Dual Supply Operation" & vbCrLf &
    "VDD = 2.4 to 2.6 V" & vbCrLf &
    "VDD PA = 2.4 to 2.6V and " & vbCrLf &
    "                  3.0 to 3.3V" & vbCrLf & vbCrLf &
    "SPI (Serial Peripheral Interface)" & vbCrLf &
    "4-bit Address" & vbCrLf &
    "65MHz Maximum Clock Rate" & vbCrLf &
    "1.8V Digital Logic" & vbCrLf & vbCrLf &
    "Integrated Temperature Sensor" & vbCrLf &
    "Integrated RF Power Sensors" & vbCrLf &
    "Programmable Beam-state Memory" & vbCrLf &
    "Fast Beam Steering"
    Public Const F5288_DEVICE_INFO As String = "F5288" & vbCrLf &
    "Dual 4-Ch Tx/Rx Active Beamforming IC" & vbCrLf &
    "26.5GHz - 29.5GHz" & vbCrLf & vbCrLf &
    "-40C to +95C Operating Temperature" & vbCrLf & vbCrLf &
    "Dual Supply Operation" & vbCrLf &
    "VDD = 2.4 to 2.6 V" & vbCrLf &
    "VDD PA = 2.4 to 2.6V and " & vbCrLf &
    "                  3.0 to 3.3V" & vbCrLf & vbCrLf &
    "SPI (Serial Peripheral Interface)" & vbCrLf &
    "4-bit Address" & vbCrLf &
    "65MHz Maximum Clock Rate" & vbCrLf &
    "1.8V Digital Logic" & vbCrLf & vbCrLf &
    "Integrated Temperature Sensor" & vbCrLf &
    "Integrated RF Power Sensors" & vbCrLf &
    "Programmable Beam-state Memory" & vbCrLf &
    "Fast Beam Steering"
#End Region

    ''' <summary>
    ''' Reset to 1 each time InstantiateIoInterface runs.
    ''' </summary>
    Protected pvt_ClockFrequencyMHz As Double

    ''' <summary>
    ''' Two separate SPI adapter objects; every Open overload opens both and sets IsOpen True only
    ''' after both Open calls return.
    ''' </summary>
    Protected IoInterface, IoInterfaceLevShift As FtdiMpsseSpi
    ''' <summary>
    ''' Configurations kept so that Open() and Open(Boolean) can rebuild the adapters without being
    ''' given them again.
    ''' </summary>
    Protected IoConfiguration, IoLevelShifterConfiguration As MilaTia.FTDI_BOARD_CONFIGURATION

    ''' <summary>
    ''' Read as they stand by AutoDetectDevice when it builds the options to match against DEVICES;
    ''' that method does not assign them.
    ''' </summary>
    Protected pvt_ID_FREQ As UInt16
    Protected pvt_BASE_REV As UInt16
    Protected pvt_METAL_REV As UInt16

    ''' <summary>
    ''' The parameters share the field names, so the Me. prefix is needed to store them in the
    ''' fields. Any exception from either constructor is shown to the user in a message box and
    ''' clears HasValidDriverHandle rather than propagating, and the message prefix decides which
    ''' text is shown. The GPIO idle setup after the Try runs only while HasValidDriverHandle is
    ''' true.
    ''' </summary>
    Protected Sub InstantiateIoInterface(ByRef IoConfiguration As MilaTia.FTDI_BOARD_CONFIGURATION, ByRef IoLevelShifterConfiguration As MilaTia.FTDI_BOARD_CONFIGURATION)
        meType = Me.GetType
        pvt_ClockFrequencyMHz = 1

        Me.IoConfiguration = IoConfiguration
        Me.IoLevelShifterConfiguration = IoLevelShifterConfiguration
        Try
            IoInterface = New FtdiMpsseSpi(IoConfiguration)
            IoInterfaceLevShift = New FtdiMpsseSpi(IoLevelShifterConfiguration)
        Catch ex As Exception
            If ex.Message.StartsWith("Failed to load FTD2XX.DLL") Then
                MessageBox.Show(ex.Message & vbCrLf & "Please insure the FTDI Drivers have been installed and the Northwind adapter is plugged in to the USB port." & vbCrLf & "For help installing the drivers, please click on the Help menu then select Install Drivers.")
                HasValidDriverHandle = False
            ElseIf ex.Message.StartsWith("Failed to load function") Then
                MessageBox.Show("There is a versioning issue with the FTDI driver and this application." & vbCrLf & "Please contact Northwind with the following error information:" & vbCrLf & ex.Message)
                HasValidDriverHandle = False
            Else
                MessageBox.Show("Please contact Northwind with the following error information:" & vbCrLf & ex.Message)
                HasValidDriverHandle = False
            End If
        End Try
        If HasValidDriverHandle Then
            ' Must run before the next lines, which copy PORT_C_IDLE_VALUE and PORT_D_IDLE_VALUE
            ' into the main adapter.
            CalculateGpioDefaultIdleValues()
            IoInterface.FT_MPSSE_HIGH_BUS_IDLE_VALUE = PORT_C_IDLE_VALUE
            IoInterface.FT_MPSSE_HIGH_BUS_IDLE_DIR = DEFAULT_FT_MPSSE_HIGH_BUS_IDLE_DIR

            IoInterface.FT_MPSSE_LOW_BUS_IDLE_VALUE = PORT_D_IDLE_VALUE
            IoInterface.FT_MPSSE_LOW_BUS_IDLE_DIR = &HFB

            ' The level-shifter adapter gets its own idle values and directions, independent of
            ' the main adapter's port bytes.
            IoInterfaceLevShift.FT_MPSSE_HIGH_BUS_IDLE_VALUE = DEFAULT_FT_MPSSE_LEV_SHIFT_HIGH_BUS_IDLE_VALUE
            IoInterfaceLevShift.FT_MPSSE_HIGH_BUS_IDLE_DIR = DEFAULT_FT_MPSSE_LEV_SHIFT_HIGH_BUS_IDLE_DIR

            IoInterfaceLevShift.FT_MPSSE_LOW_BUS_IDLE_VALUE = &HFB
            IoInterfaceLevShift.FT_MPSSE_LOW_BUS_IDLE_DIR = &HFF
        End If
    End Sub

    Protected Sub CalculateGpioDefaultIdleValues()
        PORT_C_IDLE_VALUE = 4
        PORT_D_IDLE_VALUE = 8
    End Sub
    ''' <summary>
    ''' Applies the F5268 2.5 V defaults whatever pvt_device currently holds, after clearing the LNA
    ''' switch GPIO state.
    ''' </summary>
    Protected Sub SetDefaultValue()
        pvt_LNA_SW_GPIO_STATE = 0
        SetDeviceDefaultsF5268_2p5V()
    End Sub

    ''' <summary>
    ''' Creates missing adapters from the stored configurations; an adapter that already exists is
    ''' closed if open and then reopened as the same object. The main adapter is opened before the
    ''' level shifter, and ConfigurePort always runs at the end. If an Open call throws after a
    ''' close, IsOpen stays False.
    ''' </summary>
    Public Sub Open()
        If IsNothing(IoInterface) Then
            IoInterface = New FtdiMpsseSpi(IoConfiguration)
        Else
            If IoInterface.IsOpen Then
                IoInterface.Close()
                IsOpen = False
            Else
            End If
        End If
        IoInterface.Open()

        If IsNothing(IoInterfaceLevShift) Then
            IoInterfaceLevShift = New FtdiMpsseSpi(IoLevelShifterConfiguration)
        Else
            If IoInterfaceLevShift.IsOpen Then
                IoInterfaceLevShift.Close()
                IsOpen = False
            Else
            End If
        End If
        IoInterfaceLevShift.Open()

        IsOpen = True
        ConfigurePort()
    End Sub

    ''' <summary>
    ''' With doConfigurePort True, an existing adapter is closed if open and replaced by a new one
    ''' built from the stored configuration, and ConfigurePort runs; with False, the existing object
    ''' is only closed and reopened, and ConfigurePort is skipped.
    ''' </summary>
    Public Sub Open(ByVal doConfigurePort As Boolean)
        If IsNothing(IoInterface) Then
            IoInterface = New FtdiMpsseSpi(IoConfiguration)
        Else
            If doConfigurePort Then
                If IoInterface.IsOpen Then
                    IoInterface.Close()
                    IsOpen = False
                End If
                IoInterface = New FtdiMpsseSpi(IoConfiguration)
            Else
                If IoInterface.IsOpen Then
                    IoInterface.Close()
                    IsOpen = False
                End If
            End If
        End If
        IoInterface.Open()

        If IsNothing(IoInterfaceLevShift) Then
            IoInterfaceLevShift = New FtdiMpsseSpi(IoLevelShifterConfiguration)
        Else
            If doConfigurePort Then
                If IoInterfaceLevShift.IsOpen Then
                    IoInterfaceLevShift.Close()
                    IsOpen = False
                End If
                IoInterfaceLevShift = New FtdiMpsseSpi(IoLevelShifterConfiguration)
            Else
                If IoInterfaceLevShift.IsOpen Then
                    IoInterfaceLevShift.Close()
                    IsOpen = False
                End If
            End If
        End If
        IoInterfaceLevShift.Open()

        IsOpen = True
        If doConfigurePort Then
            ConfigurePort()
        End If
    End Sub

    ''' <summary>
    ''' Opens the level shifter before the main adapter. An existing adapter is replaced with one
    ''' built from the passed configuration only when it was open; a closed one is reopened as is,
    ''' so the passed configuration is not applied to it, and the stored configuration fields are
    ''' left unchanged.
    ''' </summary>
    Public Sub Open(ByRef boardConfiguration As MilaTia.FTDI_BOARD_CONFIGURATION, ByRef levelShifterConfiguration As MilaTia.FTDI_BOARD_CONFIGURATION)
        If IsNothing(IoInterfaceLevShift) Then
            IoInterfaceLevShift = New FtdiMpsseSpi(levelShifterConfiguration)
        Else
            If IoInterfaceLevShift.IsOpen Then
                IoInterfaceLevShift.Close()
                IsOpen = False
                IoInterfaceLevShift = New FtdiMpsseSpi(levelShifterConfiguration)
            Else
            End If
        End If
        IoInterfaceLevShift.Open()

        If IsNothing(IoInterface) Then
            IoInterface = New FtdiMpsseSpi(boardConfiguration)
        Else
            If IoInterface.IsOpen Then
                IoInterface.Close()
                IsOpen = False
                IoInterface = New FtdiMpsseSpi(boardConfiguration)
            Else
            End If
        End If
        IoInterface.Open()

        IsOpen = True
        ConfigurePort()
    End Sub
    ''' <summary>
    ''' Same replacement rule as Open(Boolean), but it builds from the passed configurations and
    ''' opens the level shifter first; ConfigurePort runs only when doConfigurePort is True.
    ''' </summary>
    Public Sub Open(ByRef boardConfiguration As MilaTia.FTDI_BOARD_CONFIGURATION, ByRef levelShifterConfiguration As MilaTia.FTDI_BOARD_CONFIGURATION, ByVal doConfigurePort As Boolean)
        If IsNothing(IoInterfaceLevShift) Then
            IoInterfaceLevShift = New FtdiMpsseSpi(levelShifterConfiguration)
        Else
            If doConfigurePort Then
                If IoInterfaceLevShift.IsOpen Then
                    IoInterfaceLevShift.Close()
                    IsOpen = False
                End If
                IoInterfaceLevShift = New FtdiMpsseSpi(levelShifterConfiguration)
            Else
                If IoInterfaceLevShift.IsOpen Then
                    IoInterfaceLevShift.Close()
                    IsOpen = False
                End If
            End If
        End If
        IoInterfaceLevShift.Open()

        If IsNothing(IoInterface) Then
            IoInterface = New FtdiMpsseSpi(boardConfiguration)
        Else
            If doConfigurePort Then
                If IoInterface.IsOpen Then
                    IoInterface.Close()
                    IsOpen = False
                End If
                IoInterface = New FtdiMpsseSpi(boardConfiguration)
            Else
                If IoInterface.IsOpen Then
                    IoInterface.Close()
                    IsOpen = False
                End If
            End If
        End If
        IoInterface.Open()

        IsOpen = True
        If doConfigurePort Then
            ConfigurePort()
        End If
    End Sub

    ''' <summary>
    ''' Both supply variants of a part map to the same text; any other DEVICE value, UNKNOWN
    ''' included, throws.
    ''' </summary>
    Public Overridable Function GetDeviceInfo(ByVal dev As DEVICE) As String
        If (dev = DEVICE.F5268_2P5) Or (dev = DEVICE.F5268_3P3) Then
            Return F5268_DEVICE_INFO
        ElseIf (dev = DEVICE.F5288_2P5) Or (dev = DEVICE.F5288_3P3) Then
            Return F5288_DEVICE_INFO
        Else
            Throw New Exception("F5xx8_300.vb Unknown type of device.")
        End If
    End Function

    ''' <summary>
    ''' Matches the string against the enum member names, so "F5288_3P3" returns the F5288 text; any
    ''' other string throws.
    ''' </summary>
    Public Overridable Function GetDeviceInfo(ByVal deviceStr As String) As String
        If (deviceStr = DEVICE.F5268_2P5.ToString) Or (deviceStr = DEVICE.F5268_3P3.ToString) Then
            Return F5268_DEVICE_INFO
        ElseIf (deviceStr = DEVICE.F5288_2P5.ToString) Or (deviceStr = DEVICE.F5288_3P3.ToString) Then
            Return F5288_DEVICE_INFO
        Else
            Throw New Exception("F5xx8_300.vb Unknown type of device.")
        End If
    End Function
    ''' <summary>
    ''' The defaults routine runs before pvt_device is assigned, so if it throws, the previously
    ''' selected device stays recorded.
    ''' </summary>
    Public Overridable Sub SetDevice(ByVal deviceType As DEVICE)
        If deviceType = DEVICE.F5268_2P5 Then
            SetDeviceDefaultsF5268_2p5V()
            pvt_device = DEVICE.F5268_2P5
        ElseIf deviceType = DEVICE.F5268_3P3 Then
            SetDeviceDefaultsF5268_3p3V()
            pvt_device = DEVICE.F5268_3P3
        ElseIf deviceType = DEVICE.F5288_2P5 Then
            SetDeviceDefaultsF5288_2p5V()
            pvt_device = DEVICE.F5288_2P5
        ElseIf deviceType = DEVICE.F5288_3P3 Then
            SetDeviceDefaultsF5288_3p3V()
            pvt_device = DEVICE.F5288_3P3
        Else
            Throw New Exception("F5xx8_300.vb Unknown type of device.")
        End If
    End Sub



    ''' <summary>
    ''' String form of SetDevice, matched against the enum member names, with the same order of
    ''' defaults first and pvt_device after.
    ''' </summary>
    Public Overridable Sub SetDevice(ByVal deviceStr As String)
        If deviceStr = DEVICE.F5268_2P5.ToString Then
            SetDeviceDefaultsF5268_2p5V()
            pvt_device = DEVICE.F5268_2P5
        ElseIf deviceStr = DEVICE.F5268_3P3.ToString Then
            SetDeviceDefaultsF5268_3p3V()
            pvt_device = DEVICE.F5268_3P3
        ElseIf deviceStr = DEVICE.F5288_2P5.ToString Then
            SetDeviceDefaultsF5288_2p5V()
            pvt_device = DEVICE.F5288_2P5
        ElseIf deviceStr = DEVICE.F5288_3P3.ToString Then
            SetDeviceDefaultsF5288_3p3V()
            pvt_device = DEVICE.F5288_3P3
        Else
            Throw New Exception("F5xx8_300.vb Unknown type of device.")
        End If

    End Sub
    ''' <summary>
    ''' Reapplies defaults for whatever SetDevice last stored; it throws if pvt_device holds no
    ''' known variant.
    ''' </summary>
    Public Overridable Sub SetDeviceDefaults()
        If pvt_device = DEVICE.F5268_2P5 Then
            SetDeviceDefaultsF5268_2p5V()
        ElseIf pvt_device = DEVICE.F5268_3P3 Then
            SetDeviceDefaultsF5268_3p3V()
        ElseIf pvt_device = DEVICE.F5288_2P5 Then
            SetDeviceDefaultsF5288_2p5V()
        ElseIf pvt_device = DEVICE.F5288_3P3 Then
            SetDeviceDefaultsF5288_3p3V()
        Else
            Throw New Exception("F5xx8_300.vb Unknown type of device.")
        End If
    End Sub


    ''' <summary>
    ''' Returns an empty array, not Nothing, when no adapter has been created.
    ''' </summary>
    Public Overridable Function GetSerialNumberArrayConfiguredDeviceType() As String()
        If IsNothing(IoInterface) Then
            Return New String() {}
        Else
            Return IoInterface.GetSerialNumberArrayConfiguredDeviceType
        End If
    End Function
    ''' <summary>
    ''' Reports zero adapters when the main interface object does not exist, and otherwise passes
    ''' the ByRef count through to the adapter.
    ''' </summary>
    Public Overridable Sub GetNumberOfConnectedDevices(ByRef adapterCount As UInt32)
        If IsNothing(IoInterface) Then
            adapterCount = 0
        Else
            IoInterface.GetNumberOfConnectedDevices(adapterCount)
        End If
    End Sub

    ''' <summary>
    ''' Writes 1, 2, 4 … 64 and then 0 to the spare register at SPI address &amp;HFF, reading each
    ''' back; the first mismatch or any exception gives False. The final 0 leaves the register
    ''' cleared after a full pass.
    ''' </summary>
    Public Overridable Function SpiWriteReadTest() As Boolean
        If IoInterface.IsOpen Then
            Try
                Dim integersToTest() As UInt32 = {1, 2, 4, 8, 16, 32, 64, 0}
                Dim reg As UInt16 = REG_SPARE1_ADDR
                For Each i As UInt32 In integersToTest
                    Me.WriteRegister(reg, i, pvt_REGISTER_LOAD_IMMEDIATE, &HFF)
                    Dim readValue As UInt32 = Me.ReadRegister(reg, &HFF)
                    If i <> readValue Then
                        Return False
                    End If
                Next
                Return True
            Catch ex As Exception
                Return False
            End Try
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Returns UNKNOWN when the adapter is missing or closed, in which case spiAddresses is left as
    ''' the caller passed it, as well as when no address responds, when no DEVICES entry matches, or
    ''' when any step throws.
    ''' </summary>
    Public Overridable Function AutoDetectDevice(ByRef spiAddresses() As Byte) As F5xx8_DLL.DEVICE
        If Not IsNothing(IoInterface) AndAlso IoInterface.IsOpen Then
            Try
                'get the spi address of the chip on the board
                ReDim spiAddresses(-1)
                Dim spi_address_cnt As Integer = 0
                Dim idClass As UInt16
                Dim metalRev As UInt16
                Dim baseRev As UInt16
                Dim idFreq As UInt16
                Dim detectedOptions As DeviceOptions

                ' Called before the scan, so every probe below runs with this external GPIO
                ' address value.
                Me.SetExternalGpioAddress(0)

                ' Tries all sixteen 4-bit SPI addresses; an address passes only if every pattern
                ' reads back exactly, and scanning stops early for that address at the first
                ' mismatch.
                For spiAddr As Byte = 0 To &HF
                    Dim testPatterns() As UInt32 = {1, 2, 4, 8, 16, 32, 64, 0}
                    Dim reg As UInt16 = REG_SPARE1_ADDR
                    Dim pass As Boolean = True
                    For Each i As UInt32 In testPatterns
                        Me.WriteRegister(reg, i, pvt_REGISTER_LOAD_IMMEDIATE, spiAddr)
                        Dim readValue As UInt32 = Me.ReadRegister(reg, spiAddr)
                        If i <> readValue Then
                            pass = False
                            Exit For
                        End If
                    Next
                    If pass Then
                        ' Grows the array by one and keeps its contents; for example, if addresses
                        ' 2 and 5 both pass, spiAddresses ends as {2, 5} and spi_address_cnt as 2.
                        ReDim Preserve spiAddresses(spiAddresses.Length)
                        spi_address_cnt += 1
                        spiAddresses(spi_address_cnt - 1) = spiAddr
                    End If
                Next
                If spiAddresses.Length = 0 Then
                    Return DEVICE.UNKNOWN
                Else
                    'use the first found spi address
                    ChipAddress = spiAddresses(0)

                    'I have to get the device options to find out what type of f5xx8 I should use
                    idClass = Me.ID_CLASS
                    ' ID_CLASS is read from the device after ChipAddress is set, while these three
                    ' values come from the fields as they already hold.
                    metalRev = Me.pvt_METAL_REV
                    baseRev = Me.pvt_BASE_REV
                    idFreq = Me.pvt_ID_FREQ
                    ' DEVICE_TYPE is set to UNKNOWN here, so whether a DEVICES entry matches
                    ' depends on how DeviceOptions.Equals compares; the first entry for which it
                    ' returns True gives the result.
                    detectedOptions = New DeviceOptions With {.ID_CLASS = idClass, .METAL_REV = metalRev, .BASE_REV = baseRev, .ID_FREQ = idFreq, .DEVICE_TYPE = DEVICE.UNKNOWN}
                    For Each deviceOption As DeviceOptions In Me.DEVICES
                        If detectedOptions.Equals(deviceOption) Then
                            Return deviceOption.DEVICE_TYPE
                        End If
                    Next
                    Return DEVICE.UNKNOWN
                End If
            Catch ex As Exception
                Return DEVICE.UNKNOWN
            End Try
        Else
            Return DEVICE.UNKNOWN
        End If
    End Function

    ''' <summary>
    ''' Loads the defaults for pvt_device into the driver before ProgramDevice writes them, and
    ''' returns the list ProgramDevice produces; an unknown device throws before anything is
    ''' written.
    ''' </summary>
    Public Overridable Function ProgramDeviceDefaults() As List(Of KeyValuePair(Of String, UInt16))
        SetDeviceDefaults()
        Return ProgramDevice()
    End Function

End Class
