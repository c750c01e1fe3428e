' Exposes the device's GPIO control lines, its SPI and IO clock rates, and its register bit-fields
' as properties and methods of the partial F5xx8 class, passing each hardware action to
' IoInterface. The GPIO methods drive single bits of the port C high byte through
' SetPortCHighByteBitValue, either held at a level or pulsed with three writes. Each
' register-field property keeps its value in a pvt_ field. While IoInterface.IsOpen is true, a
' getter first refreshes that field with the matching Read_ routine, and a setter pushes the
' register with the matching Write_ routine, reading it first when READ_MODIFY_WRITE is set.
' Getters raise PropertyRead and setters raise PropertyChanged, so observers can tell a device
' read from a change.
Option Explicit On

Imports System.ComponentModel
Imports F5xx8_DLL.CommCode

Partial Public Class F5xx8
    Implements INotifyPropertyChanged

    ''' <summary>
    ''' Raised by the register-field getters after any device refresh, carrying the property name.
    ''' It reuses the PropertyChanged handler type, so the same handler methods can subscribe.
    ''' Because it is a separate event, a read is never reported to data-binding clients as a
    ''' change.
    ''' </summary>
    Public Event PropertyRead As System.ComponentModel.PropertyChangedEventHandler

    ''' <summary>
    ''' Raised by the setters below after the cached field has been updated and, when the port is
    ''' open, after the register write has been issued.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Public Event RegisterWritten As RegisterWrittenEventHandler
    Public Event RegisterWriteError As RegisterWriteErrorEventHandler
    Public Event RegisterRead As RegisterReadEventHandler
    Public Event RegisterReadError As RegisterReadErrorEventHandler

    ''' <summary>
    ''' Each caller in this file passes the name explicitly. When the argument is left out,
    ''' CallerMemberName makes the compiler supply the calling member's name, for example
    ''' "ReadFrequencyMHz" from inside that setter.
    ''' </summary>
    Protected Sub NotifyPropertyChanged(<System.Runtime.CompilerServices.CallerMemberName> Optional ByVal propertyName As String = Nothing)
        RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
    End Sub

    ''' <summary>
    ''' Counterpart of NotifyPropertyChanged for the PropertyRead event, with the same
    ''' CallerMemberName default. The getters call it after their refresh, so handlers run once the
    ''' cache holds the value being returned.
    ''' </summary>
    Protected Sub NotifyPropertyRead(<System.Runtime.CompilerServices.CallerMemberName> Optional ByVal propertyName As String = Nothing)
        RaiseEvent PropertyRead(Me, New PropertyChangedEventArgs(propertyName))
    End Sub

    'ReadFrequencyMHz property - duplex control of SPI frequency for driving GPIOs.
    Public Overridable Property ReadFrequencyMHz() As Double
        Get
            Return pvt_ReadFrequencyMHz
        End Get
        Set(ByVal value As Double)
            ' Only the cached rate and the notification change here. No IoInterface call is made,
            ' so assigning this property does nothing on the device by itself.
            pvt_ReadFrequencyMHz = value
            NotifyPropertyChanged("ReadFrequencyMHz")
        End Set
    End Property

    'WriteFrequencyMHz property - duplex control of SPI frequency for driving Write GPIOs.
    Public Overridable Property WriteFrequencyMHz() As Double
        Get
            Return pvt_WriteFrequencyMHz
        End Get
        Set(ByVal value As Double)
            ' Same pattern as ReadFrequencyMHz: the value is cached and announced, with no
            ' hardware call.
            pvt_WriteFrequencyMHz = value
            NotifyPropertyChanged("WriteFrequencyMHz")
        End Set
    End Property

    'ClockFrequencyMHz property - Undivided IO clock rate.
    Public Overridable Property ClockFrequencyMHz() As Double
        Get
            Return pvt_ClockFrequencyMHz
        End Get
        Set(ByVal value As Double)
            ' The interface is called before the field is stored, so if SetClockFrequencyMHz
            ' throws, the cached rate keeps its previous value. Unlike the two rates above, this
            ' setter raises no PropertyChanged.
            IoInterface.SetClockFrequencyMHz(value)
            pvt_ClockFrequencyMHz = value
        End Set
    End Property

    ''' <summary>
    ''' Produces a low-high-low pulse on the strobe bit with three consecutive port writes. There is
    ''' no wait between the writes, so the pulse width is just the time the calls take. Writing low
    ''' first guarantees a rising edge even if SetStrobeLine left the line high.
    ''' </summary>
    Public Overridable Sub ToggleStrobeLine()
        'Toggles Strobe GPIO to latch DACS.
        Dim bitstate As Boolean = False
        ' Selector for the strobe line in SetPortCHighByteBitValue; it must stay equal to the one
        ' in SetStrobeLine.
        ' Set Strobe low to begin loading DAC values.
        IoInterface.SetPortCHighByteBitValue(bitstate, GPIO_STROBE_BIT_NUMBER)
        ' toggle Strobe high to latch DAC values into PPA.
        bitstate = True
        IoInterface.SetPortCHighByteBitValue(bitstate, GPIO_STROBE_BIT_NUMBER)
        ' toggle Strobe back low to latch DAC values into PPA.
        bitstate = False
        IoInterface.SetPortCHighByteBitValue(bitstate, GPIO_STROBE_BIT_NUMBER)
    End Sub

    ''' <summary>
    ''' Drives the strobe bit to the given level and leaves it there, whereas ToggleStrobeLine ends
    ''' with a low write. The argument is only passed on, although it is declared ByRef.
    ''' </summary>
    Public Overridable Sub SetStrobeLine(ByRef state As Boolean)
        'SetStrobeLine makes public the internal call to set output interface GPIO 
        'port <c>IOH3</c> value.
        ' gpio3 controls F5_STROBE
        IoInterface.SetPortCHighByteBitValue(state, GPIO_STROBE_BIT_NUMBER)
    End Sub

    ''' <summary>
    ''' Same three-write low-high-low pulse as ToggleStrobeLine, applied to the trigger bit. The
    ''' sequence ends with a low write, so the line rests low afterwards whatever level it had
    ''' before.
    ''' </summary>
    Public Overridable Sub ToggleTriggerLine()
        'ToggleTriggerLine toggles Trigger GPIO to initiate Data readout.
        Dim bitstate As Boolean = False
        ' Must stay equal to the selector in SetTriggerLine.
        ' Set trigger low.
        IoInterface.SetPortCHighByteBitValue(bitstate, GPIO_TRIGGER_BIT_NUMBER)
        ' toggle trigger high.
        bitstate = True
        IoInterface.SetPortCHighByteBitValue(bitstate, GPIO_TRIGGER_BIT_NUMBER)
        ' toggle trigger back low.
        bitstate = False
        IoInterface.SetPortCHighByteBitValue(bitstate, GPIO_TRIGGER_BIT_NUMBER)
    End Sub

    ''' <summary>
    ''' Holds the trigger bit at the given level until the next write to that bit. For example,
    ''' SetTriggerLine(True) followed by ToggleTriggerLine leaves the line low.
    ''' </summary>
    Public Overridable Sub SetTriggerLine(ByRef state As Boolean)
        'SetTriggerLine makes public the internal call to set output interface GPIO port <c>IOH2</c> value.
        ' gpio2 controls F5_TRIGGER
        IoInterface.SetPortCHighByteBitValue(state, GPIO_TRIGGER_BIT_NUMBER)
    End Sub

    ''' <summary>
    ''' Because reset is active low, the pulse runs high-low-high. The first write makes sure a
    ''' falling edge occurs even if the line was already low. The last write leaves the line high,
    ''' releasing the reset.
    ''' </summary>
    Public Overridable Sub ToggleResetLine()
        'ToggleResetLine Toggles Reset GPIO to initialize ASIC
        Dim bitstate As Boolean = True
        ' Must match the selector in SetResetLine, or the pulse and the direct set would drive
        ' different lines.
        ' reset is active low
        ' toggle RESET low.
        IoInterface.SetPortCHighByteBitValue(bitstate, GPIO_RESET_BIT_NUMBER)
        bitstate = False
        IoInterface.SetPortCHighByteBitValue(bitstate, GPIO_RESET_BIT_NUMBER)
        'Release reset line to high.
        bitstate = True
        IoInterface.SetPortCHighByteBitValue(bitstate, GPIO_RESET_BIT_NUMBER)
    End Sub

    ''' <summary>
    ''' Passing False holds the line low, which the active-low reset treats as asserted. It stays
    ''' there until True is written here or ToggleResetLine runs, since that method ends with the
    ''' line high.
    ''' </summary>
    Public Overridable Sub SetResetLine(ByRef state As Boolean)
        'SetReset makes public the internal call to set output interface GPIO port IOH1 value.
        ' gpio1 controls F5_RESET
        IoInterface.SetPortCHighByteBitValue(state, GPIO_RESET_BIT_NUMBER)
    End Sub

    ''' <summary>
    ''' Unlike the other GPIO setters, this one records the requested level in pvt_LNA_SW_GPIO_STATE
    ''' before writing the bit. That cache is what the LNA_SW_GPIO_STATE getter returns; the port
    ''' itself is never read back.
    ''' </summary>
    Public Overridable Sub SetLnaSwLine(ByRef state As Boolean)
        pvt_LNA_SW_GPIO_STATE = state
        IoInterface.SetPortCHighByteBitValue(state, GPIO_LNA_SW_BIT_NUMBER)
    End Sub

    ''' <summary>
    ''' The LNA cache is cleared first so that the LNA_SW_GPIO_STATE getter reports False
    ''' afterwards. The two interface calls then drive the low and high output bytes low. No
    ''' PropertyChanged is raised here, so bound views of LNA_SW_GPIO_STATE are not told of the
    ''' change.
    ''' </summary>
    Public Overridable Sub SetAllGpioLow()
        'SetAllGpioLow forces all control GPIO lines Low.
        pvt_LNA_SW_GPIO_STATE = False
        IoInterface.SetMpsseLowByteOutputsLow()
        IoInterface.SetMpsseHighByteOutputsLow()
    End Sub

    'ID property.
    Public Overridable ReadOnly Property ID() As Guid
        Get
            ' Returns idValue as stored elsewhere in the class; nothing in this file assigns it.
            Return idValue
        End Get
    End Property

    'LNA_SW_GPIO_STATE property.
    Public Overridable Property LNA_SW_GPIO_STATE() As Boolean
        Get
            ' Reports the last level requested through SetLnaSwLine or SetAllGpioLow, not a value
            ' read from the hardware.
            Return pvt_LNA_SW_GPIO_STATE
        End Get
        Set(ByVal value As Boolean)
            ' Routing through SetLnaSwLine updates the cache and the hardware bit together. The
            ' notification comes only after the port write has been issued.
            SetLnaSwLine(value)
            NotifyPropertyChanged("LNA_SW_GPIO_STATE")
        End Set
    End Property

#Region "CTRL_CFG property definitions"

    'IO_TEST property - Test feature for IO protocol.
    Public Overridable WriteOnly Property IO_TEST() As UShort
        Set(ByVal Value As UShort)
            ' The write-only CTRL_CFG fields never refresh from the device before writing,
            ' whatever READ_MODIFY_WRITE holds. The new value is cached, then Write_CTRL_CFG is
            ' called, so the other CTRL_CFG fields keep whatever their caches last held.
            pvt_IO_TEST = Value
            ' With the port closed, the value is only cached and the notification still fires. The
            ' value can reach the device with a later Write_CTRL_CFG made by any CTRL_CFG setter
            ' while the port is open.
            If IoInterface.IsOpen = True Then
                Write_CTRL_CFG()
            End If
            NotifyPropertyChanged("IO_TEST")
        End Set
    End Property

    ' RSV_CTRL_CFG property.
    Public Overridable WriteOnly Property RSV_CTRL_CFG() As UShort
        Set(ByVal Value As UShort)
            ' Same write-only pattern as IO_TEST: cache, write if open, notify.
            pvt_RSV_CTRL_CFG = Value
            If IoInterface.IsOpen = True Then
                Write_CTRL_CFG()
            End If
            NotifyPropertyChanged("RSV_CTRL_CFG")
        End Set
    End Property

    'SCAN_MODE property.
    Public Overridable WriteOnly Property SCAN_MODE() As UShort
        Set(ByVal Value As UShort)
            pvt_SCAN_MODE = Value
            If IoInterface.IsOpen = True Then
                Write_CTRL_CFG()
            End If
            NotifyPropertyChanged("SCAN_MODE")
        End Set
    End Property

    ''' <summary>
    ''' Acts as a one-shot. The given value is written once, then the cache is set back to 0, so a
    ''' later CTRL_CFG write from another setter carries 0 in this field. For example, RESET = 1
    ''' followed by SA_IDX = 3 with the port open sends the field as 1, then as 0. With the port
    ''' closed, nothing is written and the value is simply dropped.
    ''' </summary>
    Public Overridable WriteOnly Property RESET() As UShort
        Set(ByVal Value As UShort)
            pvt_RESET = Value
            If IoInterface.IsOpen Then
                Write_CTRL_CFG()
            End If
            ' return RESET to default state
            pvt_RESET = 0
            ' The notification fires after the cache is already back at 0; there is no getter for
            ' a handler to query anyway.
            NotifyPropertyChanged("RESET")
        End Set
    End Property

    ' SHIFTREG_ADDR_EN property.
    Public Overridable ReadOnly Property SHIFTREG_ADDR_EN() As UShort
        Get
            ' Read-only field. While the port is open, each get performs a full Read_CTRL_CFG.
            ' While it is closed, the value returned is whatever the last such read left in the
            ' cache.
            If (IoInterface.IsOpen) Then
                Read_CTRL_CFG()
            End If
            NotifyPropertyRead("SHIFTREG_ADDR_EN")
            Return pvt_SHIFTREG_ADDR_EN
        End Get
    End Property

    'SHIFTREG_ADDR_PROG property support write function.
    Public Overridable WriteOnly Property SHIFTREG_ADDR_PROG() As UShort
        Set(ByVal Value As UShort)
            ' Like IO_TEST, no read precedes the write here, even when READ_MODIFY_WRITE is set.
            pvt_SHIFTREG_ADDR_PROG = Value
            If IoInterface.IsOpen Then
                Write_CTRL_CFG()
            End If
            NotifyPropertyChanged("SHIFTREG_ADDR_PROG")
        End Set
    End Property

    'SA_IDX property.
    Public Overridable Property SA_IDX() As UShort
        Get
            ' Getters refresh through one Read_CTRL_CFG call before returning just this field.
            ' Reading SA_IDX and then STROBE_PROG therefore costs two device reads. PropertyRead
            ' is raised after the refresh, so its handlers see the fresh value.
            If IoInterface.IsOpen Then
                Read_CTRL_CFG()
            End If
            NotifyPropertyRead("SA_IDX")
            Return pvt_SA_IDX
        End Get
        Set(ByVal value As UShort)
            ' The read must come before the assignment below, because Read_CTRL_CFG refreshes the
            ' cached fields and, done afterwards, would overwrite the new value. The read happens
            ' only when READ_MODIFY_WRITE is set and the port is open; both operands of And are
            ' evaluated. This lets the write carry the device's current values for the other
            ' fields of the register.
            If (READ_MODIFY_WRITE And IoInterface.IsOpen) Then
                Read_CTRL_CFG()
            End If
            pvt_SA_IDX = value
            ' Worked case: with READ_MODIFY_WRITE set and the port open, SA_IDX = 5 gives one
            ' read, the cache set to 5, one write, then PropertyChanged. With the port closed,
            ' only the cache changes, and PropertyChanged still fires.
            If IoInterface.IsOpen Then
                Write_CTRL_CFG()
            End If
            NotifyPropertyChanged("SA_IDX")
        End Set
    End Property

    'STROBE_PROG property.
    Public Overridable Property STROBE_PROG() As UShort
        Get
            ' Same refresh-then-return pattern as SA_IDX; every readable CTRL_CFG getter calls the
            ' same Read_CTRL_CFG.
            If IoInterface.IsOpen Then
                Read_CTRL_CFG()
            End If
            NotifyPropertyRead("STROBE_PROG")
            Return pvt_STROBE_PROG
        End Get
        Set(ByVal value As UShort)
            If (READ_MODIFY_WRITE And IoInterface.IsOpen) Then
                Read_CTRL_CFG()
            End If
            ' Assignment sits between the optional read and the write for the same reason as in
            ' SA_IDX.
            pvt_STROBE_PROG = value
            If IoInterface.IsOpen Then
                Write_CTRL_CFG()
            End If
            NotifyPropertyChanged("STROBE_PROG")
        End Set
    End Property

    'H_TRN property.
    Public Overridable Property H_TRN() As UShort
        Get
            ' Another CTRL_CFG field: each get while open costs one full register read.
            If IoInterface.IsOpen Then
                Read_CTRL_CFG()
            End If
            NotifyPropertyRead("H_TRN")
            Return pvt_H_TRN
        End Get
        Set(ByVal value As UShort)
            If (READ_MODIFY_WRITE And IoInterface.IsOpen) Then
                Read_CTRL_CFG()
            End If
            ' Without READ_MODIFY_WRITE, the write that follows uses the other CTRL_CFG fields
            ' exactly as cached, including any value set earlier while the port was closed.
            pvt_H_TRN = value
            If IoInterface.IsOpen Then
                Write_CTRL_CFG()
            End If
            NotifyPropertyChanged("H_TRN")
        End Set
    End Property

    'V_TRN property.
    Public Overridable Property V_TRN() As UShort
        Get
            ' Same CTRL_CFG refresh as H_TRN.
            If IoInterface.IsOpen Then
                Read_CTRL_CFG()
            End If
            NotifyPropertyRead("V_TRN")
            Return pvt_V_TRN
        End Get
        Set(ByVal value As UShort)
            If (READ_MODIFY_WRITE And IoInterface.IsOpen) Then
                Read_CTRL_CFG()
            End If
            pvt_V_TRN = value
            If IoInterface.IsOpen Then
                Write_CTRL_CFG()
            End If
            NotifyPropertyChanged("V_TRN")
        End Set
    End Property

    'H_EN property.
    Public Overridable Property H_EN() As UShort
        Get
            ' Same CTRL_CFG refresh as the other enable fields.
            If IoInterface.IsOpen Then
                Read_CTRL_CFG()
            End If
            NotifyPropertyRead("H_EN")
            Return pvt_H_EN
        End Get
        Set(ByVal value As UShort)
            If (READ_MODIFY_WRITE And IoInterface.IsOpen) Then
                Read_CTRL_CFG()
            End If
            ' The order read, assign, write, notify matches the other CTRL_CFG setters.
            pvt_H_EN = value
            If IoInterface.IsOpen Then
                Write_CTRL_CFG()
            End If
            NotifyPropertyChanged("H_EN")
        End Set
    End Property

    'V_EN property.
    Public Overridable Property V_EN() As UShort
        Get
            If IoInterface.IsOpen Then
                Read_CTRL_CFG()
            End If
            NotifyPropertyRead("V_EN")
            Return pvt_V_EN
        End Get
        Set(ByVal value As UShort)
            If (READ_MODIFY_WRITE And IoInterface.IsOpen) Then
                Read_CTRL_CFG()
            End If
            ' Same order as H_EN: optional read, assign, write if open, notify.
            pvt_V_EN = value
            If IoInterface.IsOpen Then
                Write_CTRL_CFG()
            End If
            NotifyPropertyChanged("V_EN")
        End Set
    End Property

#End Region

#Region "VLUT property definitions"

    'RSV_VLUT property.
    Public Overridable ReadOnly Property RSV_VLUT() As UShort
        Get
            ' The VLUT fields are refreshed together by Read_VLUT. This reserved field has only a
            ' getter, so it reaches the device only through Write_VLUT calls made by the other
            ' VLUT setters.
            If IoInterface.IsOpen Then
                Read_VLUT()
            End If
            NotifyPropertyRead("RSV_VLUT")
            Return pvt_RSV_VLUT
        End Get
    End Property

    'VLUT_TRN property.
    Public Overridable Property VLUT_TRN() As UShort
        Get
            ' Same refresh pattern as the CTRL_CFG getters, but against the VLUT register. Reading
            ' several VLUT fields in a row issues one Read_VLUT per get.
            If IoInterface.IsOpen Then
                Read_VLUT()
            End If
            NotifyPropertyRead("VLUT_TRN")
            Return pvt_VLUT_TRN
        End Get
        Set(ByVal value As UShort)
            ' The read comes before the assignment so that Read_VLUT cannot overwrite the new
            ' value. Without it, Write_VLUT sends the other VLUT fields from their caches.
            If (READ_MODIFY_WRITE And IoInterface.IsOpen) Then
                Read_VLUT()
            End If
            pvt_VLUT_TRN = value
            If IoInterface.IsOpen Then
                Write_VLUT()
            End If
            NotifyPropertyChanged("VLUT_TRN")
        End Set
    End Property

    'VLUT_PTR property.
    Public Overridable Property VLUT_PTR() As UShort
        Get
            ' Same VLUT refresh as VLUT_TRN.
            If IoInterface.IsOpen Then
                Read_VLUT()
            End If
            NotifyPropertyRead("VLUT_PTR")
            Return pvt_VLUT_PTR
        End Get
        Set(ByVal value As UShort)
            If (READ_MODIFY_WRITE And IoInterface.IsOpen) Then
                Read_VLUT()
            End If
            ' The field is assigned after the optional Read_VLUT and before Write_VLUT, as in
            ' every VLUT setter.
            pvt_VLUT_PTR = value
            If IoInterface.IsOpen Then
                Write_VLUT()
            End If
            NotifyPropertyChanged("VLUT_PTR")
        End Set
    End Property

    'V4_EN property.
    Public Overridable Property V4_EN() As UShort
        Get
            ' The four per-channel enable fields V4_EN to V1_EN follow the same VLUT
            ' refresh-and-write pattern.
            If IoInterface.IsOpen Then
                Read_VLUT()
            End If
            NotifyPropertyRead("V4_EN")
            Return pvt_V4_EN
        End Get
        Set(ByVal value As UShort)
            If (READ_MODIFY_WRITE And IoInterface.IsOpen) Then
                Read_VLUT()
            End If
            pvt_V4_EN = value
            If IoInterface.IsOpen Then
                Write_VLUT()
            End If
            NotifyPropertyChanged("V4_EN")
        End Set
    End Property

    'V3_EN property.
    Public Overridable Property V3_EN() As UShort
        Get
            If IoInterface.IsOpen Then
                Read_VLUT()
            End If
            NotifyPropertyRead("V3_EN")
            Return pvt_V3_EN
        End Get
        Set(ByVal value As UShort)
            If (READ_MODIFY_WRITE And IoInterface.IsOpen) Then
                Read_VLUT()
            End If
            pvt_V3_EN = value
            If IoInterface.IsOpen Then
                Write_VLUT()
            End If
            NotifyPropertyChanged("V3_EN")
        End Set
    End Property

    'V2_EN property.
    Public Overridable Property V2_EN() As UShort
        Get
            If IoInterface.IsOpen Then
                Read_VLUT()
            End If
            NotifyPropertyRead("V2_EN")
            Return pvt_V2_EN
        End Get
        Set(ByVal value As UShort)
            If (READ_MODIFY_WRITE And IoInterface.IsOpen) Then
                Read_VLUT()
            End If
            pvt_V2_EN = value
            If IoInterface.IsOpen Then
                Write_VLUT()
            End If
            NotifyPropertyChanged("V2_EN")
        End Set
    End Property

    'V1_EN property.
    Public Overridable Property V1_EN() As UShort
        Get
            If IoInterface.IsOpen Then
                Read_VLUT()
            End If
            NotifyPropertyRead("V1_EN")
            Return pvt_V1_EN
        End Get
        Set(ByVal value As UShort)
            If (READ_MODIFY_WRITE And IoInterface.IsOpen) Then
                Read_VLUT()
            End If
            ' Last VLUT setter; with the port closed, only the cache and the notification change.
            pvt_V1_EN = value
            If IoInterface.IsOpen Then
                Write_VLUT()
            End If
            NotifyPropertyChanged("V1_EN")
        End Set
    End Property

#End Region

#Region "HLUT property definitions"

    'RSV_HLUT property.
    Public Overridable ReadOnly Property RSV_HLUT() As UShort
        Get
            ' The HLUT fields are refreshed together by Read_HLUT. Like RSV_VLUT, this reserved
            ' field can be read but has no setter.
            If IoInterface.IsOpen Then
                Read_HLUT()
            End If
            NotifyPropertyRead("RSV_HLUT")
            Return pvt_RSV_HLUT
        End Get
    End Property

    'HLUT_TRN property.
    Public Overridable Property HLUT_TRN() As UShort
        Get
            ' Same refresh pattern against the HLUT register; each get while the port is open
            ' costs one Read_HLUT.
            If IoInterface.IsOpen Then
                Read_HLUT()
            End If
            NotifyPropertyRead("HLUT_TRN")
            Return pvt_HLUT_TRN
        End Get
        Set(ByVal value As UShort)
            ' The read comes before the assignment so that Read_HLUT cannot overwrite the new
            ' value. It runs only with READ_MODIFY_WRITE set and the port open.
            If (READ_MODIFY_WRITE And IoInterface.IsOpen) Then
                Read_HLUT()
            End If
            pvt_HLUT_TRN = value
            If (IoInterface.IsOpen) Then
                Write_HLUT()
            End If
            NotifyPropertyChanged("HLUT_TRN")
        End Set
    End Property

    'HLUT_PTR property.
    Public Overridable Property HLUT_PTR() As UShort
        Get
            If (IoInterface.IsOpen) Then
                Read_HLUT()
            End If
            NotifyPropertyRead("HLUT_PTR")
            Return pvt_HLUT_PTR
        End Get
        Set(ByVal Value As UShort)
            If (READ_MODIFY_WRITE And IoInterface.IsOpen) Then
                Read_HLUT()
            End If
            ' Assigned between the optional read and Write_HLUT, matching HLUT_TRN.
            pvt_HLUT_PTR = Value
            If (IoInterface.IsOpen) Then
                Write_HLUT()
            End If
            NotifyPropertyChanged("HLUT_PTR")
        End Set
    End Property

    'H4_EN property.
    Public Overridable Property H4_EN() As UShort
        Get
            ' H4_EN to H1_EN mirror V4_EN to V1_EN, but on the HLUT register.
            If (IoInterface.IsOpen) Then
                Read_HLUT()
            End If
            NotifyPropertyRead("H4_EN")
            Return pvt_H4_EN
        End Get
        Set(ByVal Value As UShort)
            If (READ_MODIFY_WRITE And IoInterface.IsOpen) Then
                Read_HLUT()
            End If
            pvt_H4_EN = Value
            If (IoInterface.IsOpen) Then
                Write_HLUT()
            End If
            NotifyPropertyChanged("H4_EN")
        End Set
    End Property

    'H3_EN property.
    Public Overridable Property H3_EN() As UShort
        Get
            If (IoInterface.IsOpen) Then
                Read_HLUT()
            End If
            NotifyPropertyRead("H3_EN")
            Return pvt_H3_EN
        End Get
        Set(ByVal Value As UShort)
            If (READ_MODIFY_WRITE And IoInterface.IsOpen) Then
                Read_HLUT()
            End If
            pvt_H3_EN = Value
            If (IoInterface.IsOpen) Then
                Write_HLUT()
            End If
            NotifyPropertyChanged("H3_EN")
        End Set
    End Property

    'H2_EN property
    Public Overridable Property H2_EN() As UShort
        Get
            If (IoInterface.IsOpen) Then
                Read_HLUT()
            End If
            NotifyPropertyRead("H2_EN")
            Return pvt_H2_EN
        End Get
        Set(ByVal Value As UShort)
            If (READ_MODIFY_WRITE And IoInterface.IsOpen) Then
                Read_HLUT()
            End If
            pvt_H2_EN = Value
            If (IoInterface.IsOpen) Then
                Write_HLUT()
            End If
            NotifyPropertyChanged("H2_EN")
        End Set
    End Property

    'H1_EN property.
    Public Overridable Property H1_EN() As UShort
        Get
            If (IoInterface.IsOpen) Then
                Read_HLUT()
            End If
            NotifyPropertyRead("H1_EN")
            Return pvt_H1_EN
        End Get
        Set(ByVal Value As UShort)
            If (READ_MODIFY_WRITE And IoInterface.IsOpen) Then
                Read_HLUT()
            End If
            ' Last HLUT setter; with the port closed, the value stays only in the cache.
            pvt_H1_EN = Value
            If (IoInterface.IsOpen) Then
                Write_HLUT()
            End If
            NotifyPropertyChanged("H1_EN")
        End Set
    End Property

#End Region

#Region "MBIAS property definitions"

    'SCTAT_CTRL property.
    Public Overridable Property SCTAT_CTRL() As UShort
        Get
            ' The MBIAS fields share Read_MBIAS and Write_MBIAS. Every MBIAS getter here refreshes
            ' through that one read before returning its own field.
            If (IoInterface.IsOpen) Then
                Read_MBIAS()
            End If
            NotifyPropertyRead("SCTAT_CTRL")
            Return pvt_SCTAT_CTRL
        End Get
        Set(ByVal Value As UShort)
            ' The read comes first so that Write_MBIAS carries the device's current values for the
            ' other MBIAS fields. Done after the assignment, the read would replace the new value.
            If (READ_MODIFY_WRITE And IoInterface.IsOpen) Then
                Read_MBIAS()
            End If
            pvt_SCTAT_CTRL = Value
            If (IoInterface.IsOpen) Then
                Write_MBIAS()
            End If
            NotifyPropertyChanged("SCTAT_CTRL")
        End Set
    End Property

    'SCTAT_TRIM property.
    Public Overridable Property SCTAT_TRIM() As UShort
        Get
            If (IoInterface.IsOpen) Then
                Read_MBIAS()
            End If
            NotifyPropertyRead("SCTAT_TRIM")
            Return pvt_SCTAT_TRIM
        End Get
        Set(ByVal Value As UShort)
            If (READ_MODIFY_WRITE And IoInterface.IsOpen) Then
                Read_MBIAS()
            End If
            ' Same read, assign, write, notify order as SCTAT_CTRL.
            pvt_SCTAT_TRIM = Value
            If (IoInterface.IsOpen) Then
                Write_MBIAS()
            End If
            NotifyPropertyChanged("SCTAT_TRIM")
        End Set
    End Property

    'SCTAT_EN property.
    Public Overridable Property SCTAT_EN() As UShort
        Get
            If (IoInterface.IsOpen) Then
                Read_MBIAS()
            End If
            NotifyPropertyRead("SCTAT_EN")
            Return pvt_SCTAT_EN
        End Get
        Set(ByVal Value As UShort)
            If (READ_MODIFY_WRITE And IoInterface.IsOpen) Then
                Read_MBIAS()
            End If
            pvt_SCTAT_EN = Value
            If (IoInterface.IsOpen) Then
                Write_MBIAS()
            End If
            NotifyPropertyChanged("SCTAT_EN")
        End Set
    End Property

    'PTAT2_SLOPE property.
    Public Overridable Property PTAT2_SLOPE() As UShort
        Get
            If (IoInterface.IsOpen) Then
                Read_MBIAS()
            End If
            NotifyPropertyRead("PTAT2_SLOPE")
            Return pvt_PTAT2_SLOPE
        End Get
        Set(ByVal Value As UShort)
            If (READ_MODIFY_WRITE And IoInterface.IsOpen) Then
                Read_MBIAS()
            End If
            ' Setting a field with the port closed changes only its cache; it can reach the device
            ' with a later Write_MBIAS made from any MBIAS setter while open.
            pvt_PTAT2_SLOPE = Value
            If (IoInterface.IsOpen) Then
                Write_MBIAS()
            End If
            NotifyPropertyChanged("PTAT2_SLOPE")
        End Set
    End Property

    'PTADJ property.
    Public Overridable Property PTADJ() As UShort
        Get
            If (IoInterface.IsOpen) Then
                Read_MBIAS()
            End If
            NotifyPropertyRead("PTADJ")
            Return pvt_PTADJ
        End Get
        Set(ByVal Value As UShort)
            If (READ_MODIFY_WRITE And IoInterface.IsOpen) Then
                Read_MBIAS()
            End If
            pvt_PTADJ = Value
            If (IoInterface.IsOpen) Then
                Write_MBIAS()
            End If
            NotifyPropertyChanged("PTADJ")
        End Set
    End Property

    'VBG_SEL property
    Public Overridable Property VBG_SEL() As UShort
        Get
            If (IoInterface.IsOpen) Then
                Read_MBIAS()
            End If
            NotifyPropertyRead("VBG_SEL")
            Return pvt_VBG_SEL
        End Get
        Set(ByVal Value As UShort)
            If (READ_MODIFY_WRITE And IoInterface.IsOpen) Then
                Read_MBIAS()
            End If
            ' Same MBIAS order as the other setters in this region.
            pvt_VBG_SEL = Value
            If (IoInterface.IsOpen) Then
                Write_MBIAS()
            End If
            NotifyPropertyChanged("VBG_SEL")
        End Set
    End Property

    'MBIAS_EN property.
    Public Overridable Property MBIAS_EN() As UShort
        Get
            If (IoInterface.IsOpen) Then
                Read_MBIAS()
            End If
            NotifyPropertyRead("MBIAS_EN")
            Return pvt_MBIAS_EN
        End Get
        Set(ByVal Value As UShort)
            If (READ_MODIFY_WRITE And IoInterface.IsOpen) Then
                Read_MBIAS()
            End If
            ' Last MBIAS setter; PropertyChanged fires whether or not a write was issued.
            pvt_MBIAS_EN = Value
            If (IoInterface.IsOpen) Then
                Write_MBIAS()
            End If
            NotifyPropertyChanged("MBIAS_EN")
        End Set
    End Property

#End Region

#Region "SENSOR property definitions"

    'RSV_SENS_EN property.
    Public Overridable Property RSV_SENS_EN() As UShort
        Get
            ' The sensor-enable fields share Read_SENS_EN and Write_SENS_EN. Unlike RSV_VLUT and
            ' RSV_HLUT, this reserved field also has a setter.
            If (IoInterface.IsOpen) Then
                Read_SENS_EN()
            End If
            NotifyPropertyRead("RSV_SENS_EN")
            Return pvt_RSV_SENS_EN
        End Get
        Set(ByVal Value As UShort)
            ' Read before assign, so that Write_SENS_EN preserves the device's other sensor-enable
            ' fields when READ_MODIFY_WRITE is set.
            If (READ_MODIFY_WRITE And IoInterface.IsOpen) Then
                Read_SENS_EN()
            End If
            pvt_RSV_SENS_EN = Value
            If (IoInterface.IsOpen) Then
                Write_SENS_EN()
            End If
            NotifyPropertyChanged("RSV_SENS_EN")
        End Set
    End Property

    'TSENS_SEL property.
    Public Overridable Property TSENS_SEL() As UShort
        Get
            ' Same SENS_EN refresh as RSV_SENS_EN; each get while open costs one Read_SENS_EN.
            If (IoInterface.IsOpen) Then
                Read_SENS_EN()
            End If
            NotifyPropertyRead("TSENS_SEL")
            Return pvt_TSENS_SEL
        End Get
        Set(ByVal Value As UShort)
            If (READ_MODIFY_WRITE And IoInterface.IsOpen) Then
                Read_SENS_EN()
            End If
            pvt_TSENS_SEL = Value
            If (IoInterface.IsOpen) Then
                Write_SENS_EN()
            End If
            NotifyPropertyChanged("TSENS_SEL")
        End Set
    End Property

    'TSENS_EN property.
    Public Overridable Property TSENS_EN() As UShort
        Get
            If (IoInterface.IsOpen) Then
                Read_SENS_EN()
            End If
            NotifyPropertyRead("TSENS_EN")
            Return pvt_TSENS_EN
        End Get
        Set(ByVal Value As UShort)
            If (READ_MODIFY_WRITE And IoInterface.IsOpen) Then
                Read_SENS_EN()
            End If
            ' Assigned between the optional Read_SENS_EN and Write_SENS_EN, as in every setter in
            ' this region.
            pvt_TSENS_EN = Value
            If (IoInterface.IsOpen) Then
                Write_SENS_EN()
            End If
            NotifyPropertyChanged("TSENS_EN")
        End Set
    End Property

    'HTX4_PDET_EN property.
    Public Overridable Property HTX4_PDET_EN() As UShort
        Get
            ' HTX4_PDET_EN to HTX1_PDET_EN follow the same SENS_EN refresh-and-write pattern.
            If (IoInterface.IsOpen) Then
                Read_SENS_EN()
            End If
            NotifyPropertyRead("HTX4_PDET_EN")
            Return pvt_HTX4_PDET_EN
        End Get
        Set(ByVal Value As UShort)
            If (READ_MODIFY_WRITE And IoInterface.IsOpen) Then
                Read_SENS_EN()
            End If
            pvt_HTX4_PDET_EN = Value
            If (IoInterface.IsOpen) Then
                Write_SENS_EN()
            End If
            NotifyPropertyChanged("HTX4_PDET_EN")
        End Set
    End Property

    'HTX3_PDET_EN property.
    Public Overridable Property HTX3_PDET_EN() As UShort
        Get
            If (IoInterface.IsOpen) Then
                Read_SENS_EN()
            End If
            NotifyPropertyRead("HTX3_PDET_EN")
            Return pvt_HTX3_PDET_EN
        End Get
        Set(ByVal Value As UShort)
            If (READ_MODIFY_WRITE And IoInterface.IsOpen) Then
                Read_SENS_EN()
            End If
            pvt_HTX3_PDET_EN = Value
            If (IoInterface.IsOpen) Then
                Write_SENS_EN()
            End If
            NotifyPropertyChanged("HTX3_PDET_EN")
        End Set
    End Property

    'HTX2_PDET_EN property.
    Public Overridable Property HTX2_PDET_EN() As UShort
        Get
            If (IoInterface.IsOpen) Then
                Read_SENS_EN()
            End If
            NotifyPropertyRead("HTX2_PDET_EN")
            Return pvt_HTX2_PDET_EN
        End Get
        Set(ByVal Value As UShort)
            If (READ_MODIFY_WRITE And IoInterface.IsOpen) Then
                Read_SENS_EN()
            End If
            ' Same order: optional read, assign, write if open, notify.
            pvt_HTX2_PDET_EN = Value
            If (IoInterface.IsOpen) Then
                Write_SENS_EN()
            End If
            NotifyPropertyChanged("HTX2_PDET_EN")
        End Set
    End Property

    'HTX1_PDET_EN property.
    Public Overridable Property HTX1_PDET_EN() As UShort
        Get
            If (IoInterface.IsOpen) Then
                Read_SENS_EN()
            End If
            NotifyPropertyRead("HTX1_PDET_EN")
            Return pvt_HTX1_PDET_EN
        End Get
        Set(ByVal Value As UShort)
            If (READ_MODIFY_WRITE And IoInterface.IsOpen) Then
                Read_SENS_EN()
            End If
            ' Last sensor-enable setter. With READ_MODIFY_WRITE set and the port open, it issues
            ' one Read_SENS_EN and one Write_SENS_EN per assignment.
            pvt_HTX1_PDET_EN = Value
            If (IoInterface.IsOpen) Then
                Write_SENS_EN()
            End If
            NotifyPropertyChanged("HTX1_PDET_EN")
        End Set
    End Property

#End Region
End Class
