' Configures the two FTDI MPSSE port objects, builds the device's programming word list, and saves
' or restores settings and register dumps. The settings and variable helpers reach fields named
' "pvt_" plus a register name through reflection on meType, so XML element names map directly onto
' those fields. LoadSettingsFile and SaveSettingsFile go through ClassVariableExists and the
' Get/SetClassVariable methods. SaveRegisterFile reads each register through ReadRegister.
' ConfigurePort is expected before GPIO work, and SetExternalGpioAddress only drives pins while
' IsOpen is set.
Imports System.IO
Imports System.Reflection
Imports System.Xml

Partial Public Class F5xx8
    Implements System.ComponentModel.INotifyPropertyChanged

#Region "SubClass Member Variables"
    ''' <summary>
    ''' Not read: SaveSettingsFile writes the names in _FieldPropertyNames, in list order.
    ''' </summary>
    Protected c As List(Of String)
#End Region

#Region "Public Functions"
    ''' <summary>
    ''' Builds the full list by calling every Write_ method in a fixed order and appending their
    ''' name/value pairs. The order is the control block first, then the V and H path blocks. Then
    ''' come four indices, each giving RX_SET, TX_SET, RX_BIAS and TX_BIAS for V and then for H. The
    ''' LUTs come last. The returned list keeps exactly this order.
    ''' </summary>
    Public Overridable Function ProgramDevice() As List(Of KeyValuePair(Of String, UInt16))
        ' The first block's list becomes the accumulator that every later block is appended to.
        Dim wordList As List(Of KeyValuePair(Of String, UInt16)) = Write_CTRL_CFG()
        wordList.AddRange(Write_MBIAS)
        wordList.AddRange(Write_SENS_EN)
        wordList.AddRange(Write_SENS_CTRL)
        wordList.AddRange(Write_BIST)
        wordList.AddRange(Write_ADC_SEL1)
        wordList.AddRange(Write_ADC_SEL2)
        wordList.AddRange(Write_ADC_CTRL)
        wordList.AddRange(Write_ADC_CLK_CTRL)
        wordList.AddRange(Write_OTP_CTRL)
        wordList.AddRange(Write_PCM_CTRL)
        wordList.AddRange(Write_SPARE1)
        wordList.AddRange(Write_SPARE2)
        wordList.AddRange(Write_ENV)
        wordList.AddRange(Write_RXV_LNA)
        wordList.AddRange(Write_RXV_PS_VGA)
        wordList.AddRange(Write_RXV_SPARE1)
        wordList.AddRange(Write_RXV_SPARE2)
        wordList.AddRange(Write_TXV_PA)
        wordList.AddRange(Write_TXV_DRV)
        wordList.AddRange(Write_TXV_PS_VGA)
        wordList.AddRange(Write_TXV_SPARE1)
        wordList.AddRange(Write_TXV_SPARE2)
        wordList.AddRange(Write_PDETV)
        wordList.AddRange(Write_ENH)
        wordList.AddRange(Write_RXH_LNA)
        wordList.AddRange(Write_RXH_PS_VGA)
        wordList.AddRange(Write_RXH_SPARE1)
        wordList.AddRange(Write_RXH_SPARE2)
        wordList.AddRange(Write_TXH_PA)
        wordList.AddRange(Write_TXH_DRV)
        wordList.AddRange(Write_TXH_PS_VGA)
        wordList.AddRange(Write_TXH_SPARE1)
        wordList.AddRange(Write_TXH_SPARE2)
        wordList.AddRange(Write_PDETH)
        wordList.AddRange(Write_RXV_SET(1))
        wordList.AddRange(Write_TXV_SET(1))
        wordList.AddRange(Write_RXV_BIAS(1))
        wordList.AddRange(Write_TXV_BIAS(1))
        wordList.AddRange(Write_RXV_SET(2))
        wordList.AddRange(Write_TXV_SET(2))
        wordList.AddRange(Write_RXV_BIAS(2))
        wordList.AddRange(Write_TXV_BIAS(2))
        wordList.AddRange(Write_RXV_SET(3))
        wordList.AddRange(Write_TXV_SET(3))
        wordList.AddRange(Write_RXV_BIAS(3))
        wordList.AddRange(Write_TXV_BIAS(3))
        wordList.AddRange(Write_RXV_SET(4))
        wordList.AddRange(Write_TXV_SET(4))
        wordList.AddRange(Write_RXV_BIAS(4))
        wordList.AddRange(Write_TXV_BIAS(4))
        wordList.AddRange(Write_RXH_SET(1))
        wordList.AddRange(Write_TXH_SET(1))
        wordList.AddRange(Write_RXH_BIAS(1))
        wordList.AddRange(Write_TXH_BIAS(1))
        wordList.AddRange(Write_RXH_SET(2))
        wordList.AddRange(Write_TXH_SET(2))
        wordList.AddRange(Write_RXH_BIAS(2))
        wordList.AddRange(Write_TXH_BIAS(2))
        wordList.AddRange(Write_RXH_SET(3))
        wordList.AddRange(Write_TXH_SET(3))
        wordList.AddRange(Write_RXH_BIAS(3))
        wordList.AddRange(Write_TXH_BIAS(3))
        wordList.AddRange(Write_RXH_SET(4))
        wordList.AddRange(Write_TXH_SET(4))
        wordList.AddRange(Write_RXH_BIAS(4))
        wordList.AddRange(Write_TXH_BIAS(4))
        wordList.AddRange(Write_VLUT)
        wordList.AddRange(Write_HLUT)
        Return wordList
    End Function

    ''' <summary>
    ''' Puts both interfaces into SPI mode, flushes them and gives them the same clock, then sets
    ''' their GPIO bytes. Each idle value and direction is stored in the interface's properties and
    ''' also applied with the setMpsseGpio calls.
    ''' </summary>
    Public Overridable Sub ConfigurePort()
        IoInterface.SetMpsseSpiMode()
        IoInterface.flushBuffer()
        ' ClockFrequencyMHz is shared state: both interfaces below are set from it, so they run at
        ' 1 MHz.
        ClockFrequencyMHz = 1
        IoInterface.SetClockFrequencyMHz(ClockFrequencyMHz)
        IoInterface.FT_MPSSE_LOW_BUS_IDLE_VALUE = PORT_D_IDLE_VALUE
        ' In a direction byte a set bit makes the pin an output, so &HFB leaves bit 2 of the low
        ' bus as the only input.
        IoInterface.FT_MPSSE_LOW_BUS_IDLE_DIR = CByte(&HFB) '11111011
        IoInterface.FT_MPSSE_HIGH_BUS_IDLE_VALUE = PORT_C_IDLE_VALUE
        IoInterface.FT_MPSSE_HIGH_BUS_IDLE_DIR = DEFAULT_FT_MPSSE_HIGH_BUS_IDLE_DIR
        IoInterface.setMpsseGpioLowByte(PORT_D_IDLE_VALUE, CByte(&HFB))
        IoInterface.setMpsseGpioHighByte(PORT_C_IDLE_VALUE, DEFAULT_FT_MPSSE_HIGH_BUS_IDLE_DIR)

        ' The level-shift interface gets the same mode, flush and clock, but its own idle values
        ' and directions.
        IoInterfaceLevShift.SetMpsseSpiMode()
        IoInterfaceLevShift.flushBuffer()
        IoInterfaceLevShift.SetClockFrequencyMHz(ClockFrequencyMHz)
        IoInterfaceLevShift.FT_MPSSE_HIGH_BUS_IDLE_VALUE = DEFAULT_FT_MPSSE_LEV_SHIFT_HIGH_BUS_IDLE_VALUE
        IoInterfaceLevShift.FT_MPSSE_HIGH_BUS_IDLE_DIR = DEFAULT_FT_MPSSE_LEV_SHIFT_HIGH_BUS_IDLE_DIR
        IoInterfaceLevShift.FT_MPSSE_LOW_BUS_IDLE_VALUE = CByte(&HFB) '11111011
        ' &HFF makes all eight low-bus pins outputs on this interface.
        IoInterfaceLevShift.FT_MPSSE_LOW_BUS_IDLE_DIR = CByte(&HFF) '11111111
        IoInterfaceLevShift.setMpsseGpioLowByte(CByte(&HFB), CByte(&HFF))
        IoInterfaceLevShift.setMpsseGpioHighByte(DEFAULT_FT_MPSSE_LEV_SHIFT_HIGH_BUS_IDLE_VALUE, DEFAULT_FT_MPSSE_LEV_SHIFT_HIGH_BUS_IDLE_DIR)

    End Sub

    ''' <summary>
    ''' Closes each interface only if it exists and is open, so a partly opened or never-opened
    ''' instance can still be closed. IsOpen is cleared in every case.
    ''' </summary>
    Public Overridable Sub Close()
        If Not IsNothing(IoInterface) AndAlso IoInterface.IsOpen Then
            IoInterface.Close()
        End If
        If Not IsNothing(IoInterfaceLevShift) AndAlso IoInterfaceLevShift.IsOpen Then
            IoInterfaceLevShift.Close()
        End If

        IsOpen = False
    End Sub


    ''' <summary>
    ''' Finds a property of meType by name, trying the upper-cased name first and then the name as
    ''' given, and returns its value converted to UInt16. If neither lookup matches, a generic
    ''' exception is raised.
    ''' </summary>
    Public Overridable Function getPropertyValue(ByRef propertyName As String) As UInt16
        Dim myPropertyInfo As PropertyInfo = _
        meType.GetProperty(propertyName.ToUpper, Reflection.BindingFlags.IgnoreCase Or Reflection.BindingFlags.NonPublic Or _
        Reflection.BindingFlags.Instance Or Reflection.BindingFlags.Public)

        If IsNothing(myPropertyInfo) Then
            myPropertyInfo = _
            meType.GetProperty(propertyName, Reflection.BindingFlags.IgnoreCase Or Reflection.BindingFlags.NonPublic Or _
            Reflection.BindingFlags.Instance Or Reflection.BindingFlags.Public)
        End If

        If IsNothing(myPropertyInfo) Then
            Throw New Exception("Unknown variable name")
        End If

        Return CType(myPropertyInfo.GetValue(Me), UInt16)
    End Function

    ''' <summary>
    ''' Returns the runtime type of the value held in field "pvt_" plus registerName, not the
    ''' declared field type. A field holding Nothing therefore makes GetType fail.
    ''' </summary>
    Public Overridable Function GetClassVariableType(ByRef registerName As String) As System.Type
        Dim myFieldInfo As FieldInfo = _
        meType.GetField(String.Format("pvt_{0}", registerName.ToUpper), Reflection.BindingFlags.IgnoreCase Or Reflection.BindingFlags.NonPublic Or _
        Reflection.BindingFlags.Instance Or Reflection.BindingFlags.Public)

        If IsNothing(myFieldInfo) Then
            myFieldInfo = _
             meType.GetField(String.Format("pvt_{0}", registerName), Reflection.BindingFlags.IgnoreCase Or Reflection.BindingFlags.NonPublic Or _
            Reflection.BindingFlags.Instance Or Reflection.BindingFlags.Public)
        End If

        If IsNothing(myFieldInfo) Then
            Throw New Exception("Unknown variable name")
        End If
        Return myFieldInfo.GetValue(Me).GetType
    End Function

    ''' <summary>
    ''' Same lookup as GetClassVariableType, but the field's value is converted to UInt16. An
    ''' unknown name throws.
    ''' </summary>
    Public Overridable Function GetClassVariableValue(ByRef registerName As String) As UInt16
        Dim myFieldInfo As FieldInfo = _
        meType.GetField(String.Format("pvt_{0}", registerName.ToUpper), Reflection.BindingFlags.IgnoreCase Or Reflection.BindingFlags.NonPublic Or _
        Reflection.BindingFlags.Instance Or Reflection.BindingFlags.Public)

        If IsNothing(myFieldInfo) Then
            myFieldInfo = _
             meType.GetField(String.Format("pvt_{0}", registerName), Reflection.BindingFlags.IgnoreCase Or Reflection.BindingFlags.NonPublic Or _
            Reflection.BindingFlags.Instance Or Reflection.BindingFlags.Public)
        End If

        If IsNothing(myFieldInfo) Then
            Throw New Exception("Unknown variable name")
        End If
        Return CType(myFieldInfo.GetValue(Me), UInt16)
    End Function

    ''' <summary>
    ''' Uses the same two-step lookup as the getters but reports a miss as False instead of
    ''' throwing. The load and save routines call it before touching a field.
    ''' </summary>
    Public Overridable Function ClassVariableExists(ByRef fieldName As String) As Boolean
        Dim myFieldInfo As FieldInfo = _
        meType.GetField(String.Format("pvt_{0}", fieldName.ToUpper), Reflection.BindingFlags.IgnoreCase Or Reflection.BindingFlags.NonPublic Or _
        Reflection.BindingFlags.Instance Or Reflection.BindingFlags.Public)

        If IsNothing(myFieldInfo) Then
            myFieldInfo = _
             meType.GetField(String.Format("pvt_{0}", fieldName), Reflection.BindingFlags.IgnoreCase Or Reflection.BindingFlags.NonPublic Or _
            Reflection.BindingFlags.Instance Or Reflection.BindingFlags.Public)
        End If

        If IsNothing(myFieldInfo) Then
            Return False
        Else
            Return True
        End If
    End Function

    ''' <summary>
    ''' Stores a UInt16 into field "pvt_" plus fieldName. The Double and Boolean overloads below do
    ''' the same for those types, so LoadSettingsFile picks one by the parsed value's type.
    ''' </summary>
    Public Overridable Sub SetClassVariableValue(ByRef fieldName As String, ByRef value As UInt16)
        Dim myFieldInfo As FieldInfo = _
        meType.GetField(String.Format("pvt_{0}", fieldName.ToUpper), Reflection.BindingFlags.IgnoreCase Or Reflection.BindingFlags.NonPublic Or _
        Reflection.BindingFlags.Instance Or Reflection.BindingFlags.Public)

        If IsNothing(myFieldInfo) Then
            myFieldInfo = _
             meType.GetField(String.Format("pvt_{0}", fieldName), Reflection.BindingFlags.IgnoreCase Or Reflection.BindingFlags.NonPublic Or _
            Reflection.BindingFlags.Instance Or Reflection.BindingFlags.Public)
        End If

        If IsNothing(myFieldInfo) Then
            Throw New Exception("Unknown variable name")
        End If
        myFieldInfo.SetValue(Me, value)
    End Sub

    ''' <summary>
    ''' Both lookups here use fieldName as given, without upper-casing it.
    ''' </summary>
    Public Overridable Sub SetClassVariableValue(ByRef fieldName As String, ByRef value As Double)
        Dim myFieldInfo As FieldInfo = _
        meType.GetField(String.Format("pvt_{0}", fieldName), Reflection.BindingFlags.IgnoreCase Or Reflection.BindingFlags.NonPublic Or _
        Reflection.BindingFlags.Instance Or Reflection.BindingFlags.Public)

        If IsNothing(myFieldInfo) Then
            myFieldInfo = _
             meType.GetField(String.Format("pvt_{0}", fieldName), Reflection.BindingFlags.IgnoreCase Or Reflection.BindingFlags.NonPublic Or _
            Reflection.BindingFlags.Instance Or Reflection.BindingFlags.Public)
        End If

        If IsNothing(myFieldInfo) Then
            Throw New Exception("Unknown variable name")
        End If
        myFieldInfo.SetValue(Me, value)
    End Sub

    Public Overridable Sub SetClassVariableValue(ByRef fieldName As String, ByRef value As Boolean)
        Dim myFieldInfo As FieldInfo = _
        meType.GetField(String.Format("pvt_{0}", fieldName.ToUpper), Reflection.BindingFlags.IgnoreCase Or Reflection.BindingFlags.NonPublic Or _
        Reflection.BindingFlags.Instance Or Reflection.BindingFlags.Public)

        If IsNothing(myFieldInfo) Then
            myFieldInfo = _
             meType.GetField(String.Format("pvt_{0}", fieldName), Reflection.BindingFlags.IgnoreCase Or Reflection.BindingFlags.NonPublic Or _
            Reflection.BindingFlags.Instance Or Reflection.BindingFlags.Public)
        End If

        If IsNothing(myFieldInfo) Then
            Throw New Exception("Unknown variable name")
        End If
        myFieldInfo.SetValue(Me, value)
    End Sub

    ''' <summary>
    ''' Reads an XML settings file and copies each child of every BEAMFORMER_SETTINGS element into
    ''' the matching "pvt_" field. It returns False if the root is missing, any tag is unknown, or
    ''' parsing fails. Each problem is reported in a message box rather than thrown.
    ''' </summary>
    Public Overridable Function LoadSettingsFile(ByVal fileName As String) As Boolean
        Dim ok As Boolean = True
        Dim fieldName As String = Nothing

        Try
            Dim xmlDoc As New XmlDocument()
            ' With no resolver, external resources referenced by the document are not fetched
            ' while loading.
            xmlDoc.XmlResolver = Nothing
            xmlDoc.Load(fileName)

            'Find the tag name.
            Dim contentList As XmlNodeList
            ' GetElementsByTagName matches BEAMFORMER_SETTINGS elements at any depth, and each
            ' match's children are processed in turn.
            contentList = xmlDoc.GetElementsByTagName("BEAMFORMER_SETTINGS")

            If contentList.Count = 0 Then
                MessageBox.Show("No root element with the name 'BEAMFORMER_SETTINGS'. ", "File Import Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return False
            End If

            For Each eleContent As XmlNode In contentList
                For Each dataEle As XmlNode In eleContent
                    ' Upper-casing and trimming makes element names case-insensitive. For example,
                    ' <Mbias> looks up pvt_MBIAS first.
                    fieldName = dataEle.Name.ToUpper.Trim
                    If ClassVariableExists(fieldName) Then
                        Dim rType As Type = GetClassVariableType(fieldName)
                        ' The branch follows the current value's runtime type, so a field whose
                        ' type matches none of these branches is left unchanged without any
                        ' message.
                        If rType Is BOOLEAN_TYPE Then
                            ' A Boolean is read as an integer, so "0" gives False and any other
                            ' integer, such as "2", gives True. Text like "true" fails Int32.Parse
                            ' and goes to the Catch block.
                            Dim myBool As Boolean = Convert.ToBoolean(Int32.Parse(dataEle.InnerText))
                            SetClassVariableValue(fieldName, myBool)
                        ElseIf rType Is USHORT_TYPE OrElse rType Is UINT16_TYPE Then
                            ' Text outside 0 to 65535, such as "70000", throws here. That exits
                            ' both loops, so later elements are not loaded.
                            Dim myUshort As UInt16 = UInt16.Parse(dataEle.InnerText)
                            SetClassVariableValue(fieldName, myUshort)
                        ElseIf rType Is DECIMAL_TYPE Then
                            Dim myDouble As Double = Double.Parse(dataEle.InnerText)
                            SetClassVariableValue(fieldName, myDouble)
                        End If
                    Else
                        ' An unrecognised tag, including a comment node whose name is "#comment",
                        ' clears ok but loading carries on with the next element.
                        ok = False
                        MessageBox.Show("The XML Tag """ & dataEle.Name & """ is not recognized." & vbCrLf & _
                                        "This tag will be ignored.", "XML File element error", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    End If
                Next
            Next

        Catch ex As Exception
            ok = False
            Dim msgStr As String

            ' fieldName is still Nothing only if the failure came before any element was reached,
            ' for example in Load itself.
            If IsNothing(fieldName) Then
                msgStr = "Error in parsing the xml file" & vbCrLf & _
                    fileName & vbCrLf & _
                    ex.Message
            Else
                msgStr = "Error in parsing the xml file. The XML field causing the issue is " & fieldName & vbCrLf & _
                    fileName & vbCrLf & _
                    ex.Message
            End If

            MessageBox.Show(msgStr, "Error loading XML file", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        Return ok
    End Function

    ''' <summary>
    ''' Writes one element per listed name under a BEAMFORMER_SETTINGS root, each value as the
    ''' decimal text of its UInt16 conversion. Errors are shown in a message box and not rethrown.
    ''' </summary>
    Public Overridable Sub SaveSettingsFile(ByVal fileName As String)
        Dim writerSettings As XmlWriterSettings
        Try
            writerSettings = New XmlWriterSettings()
            writerSettings.Indent = True

            ' The Using block disposes the writer even when writing fails, which flushes and
            ' releases the file.
            Using settingsWriter As XmlWriter = XmlWriter.Create(fileName, writerSettings)
                settingsWriter.WriteStartDocument()
                settingsWriter.WriteStartElement("BEAMFORMER_SETTINGS")

                ' Only names in _FieldPropertyNames that exist as "pvt_" fields are written. Element
                ' names keep their case from the list, and loading upper-cases them, so a saved
                ' file reloads.
                For Each propertyName As String In _FieldPropertyNames
                    If ClassVariableExists(propertyName) Then
                        Dim propertyValue As UInt16 = GetClassVariableValue(propertyName)
                        settingsWriter.WriteElementString(propertyName, propertyValue.ToString)
                    End If
                Next

                settingsWriter.WriteEndElement()
                settingsWriter.WriteEndDocument()
            End Using
        Catch ex As Exception
            MessageBox.Show("Error in creating the xml file" & vbCrLf & _
                            fileName & vbCrLf & _
                            ex.Message, "Error creating XML file", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try
    End Sub

    ''' <summary>
    ''' Appends a CSV dump of every register from 0 to MAX_REGISTER_ADDRESS to the file. The True
    ''' argument opens the file for appending, so each call adds another header line and block to an
    ''' existing file.
    ''' </summary>
    Public Overridable Sub SaveRegisterFile(ByVal fileName As String)
        Dim file As System.IO.StreamWriter = Nothing
        Try
            file = My.Computer.FileSystem.OpenTextFileWriter(fileName, True)

            file.WriteLine("Register Address, Register Value")

            Dim registerAddress As UInt32

            For registerAddress = 0 To MAX_REGISTER_ADDRESS
                Dim registerValue As UInt32 = ReadRegister(registerAddress, CByte(255))
                ' Addresses use at least two hex digits and values at least four. For example,
                ' address 10 with value 4660 is written as "0x0A,0x1234".
                file.WriteLine(String.Format("0x{0:X2},0x{1:X4}", registerAddress, registerValue))
            Next

            file.Close()

        Catch ex As Exception
            MessageBox.Show("Error in creating the register file" & vbCrLf & _
                            fileName & vbCrLf & _
                            ex.Message, "Error creating register file", MessageBoxButtons.OK, MessageBoxIcon.Error)

        Finally
            ' Finally closes the writer if an exception left it open after a failed read or write.
            If file IsNot Nothing Then file.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Accepts 0 to 31 but drives only bits 0 to 3 onto four port-D low-byte pins, so 5 (binary
    ''' 00101) and 21 (binary 10101) set the same pins: A0 and A2 high, A1 and A3 low.
    ''' </summary>
    Public Sub SetExternalGpioAddress(ByRef externalAddress As Byte)
        If externalAddress < 0 Or externalAddress > 31 Then
            Throw New System.Exception(("f6401:ValueOutOfRange', 'Valid range for setExternalGpioAddress is 0-31."))
        End If
        ' Each line masks one bit and shifts it down to 0 or 1 before converting it to Boolean.
        Dim A0hi As Boolean = Convert.ToBoolean(externalAddress And 1)
        Dim A1hi As Boolean = Convert.ToBoolean((externalAddress And 2) >> 1)
        Dim A2hi As Boolean = Convert.ToBoolean((externalAddress And 4) >> 2)
        Dim A3hi As Boolean = Convert.ToBoolean((externalAddress And 8) >> 3)
        ' While the port is closed the address is only range-checked, and no pin changes.
        If IsOpen Then
            IoInterface.SetPortDLowByteBitValue(A0hi, GPIO_ADDR0_BIT_NUMBER)
            IoInterface.SetPortDLowByteBitValue(A1hi, GPIO_ADDR1_BIT_NUMBER)
            IoInterface.SetPortDLowByteBitValue(A2hi, GPIO_ADDR2_BIT_NUMBER)
            IoInterface.SetPortDLowByteBitValue(A3hi, GPIO_ADDR3_BIT_NUMBER)
        End If
    End Sub

#End Region

End Class
