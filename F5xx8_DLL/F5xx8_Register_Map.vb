' Exposes bit fields of four device registers (TXV_BIAS, RXH_SET, TXH_SET and RXH_BIAS) as public
' UShort properties of the partial class, each backed by a protected field that caches the last
' known value. Every getter first refreshes its group of fields through the matching Read_ method
' when IoInterface is open, then returns the cached field. Every setter can refresh first (when
' READ_MODIFY_WRITE is set), stores the new value, pushes it out through the matching Write_
' method and raises a change notification. The integer passed to Read_ and Write_ ties properties
' with the same numeric suffix to one register instance, so those properties share one transfer
' path.
Imports System.ComponentModel
Imports System.Xml.Serialization

Partial Public Class F5xx8

#Region " TXV_BIAS and bistalbe"
    ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    '                                                            '
    ' Register:     TXV_BIAS
    ' Bytes:        2
    ' Address:      0x40CA - 0x40CD
    '                                            
    ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    ' bits[1:0]
    ' - 00 = TXV gain 2 (most gain)
    ' - 01 = Tx_bias 2
    ' - 10 = TX_bias 1
    ' - 11 = TXV gain 3
    ' bits[3:2]
    ' - 00 = TXV gain 1,  TXV gain 4 
    ' - 01 = shunt inductor @360 MHz
    ' - 10 = series inductor @800 MHz
    ' - 11 = series inductor @2.5GHz ( 4.4 nH )
    ' bits[7:4]
    ' Name          Bit    Format   Reset    Description
    ' ------------- ----   ------   -----   ------------------
    ' TXV_GAIN_MODE_2   0   [1:0]      0     00 = most gain
    ' TXV_CH_BIAS_2     0   [3:2]      0
    ' TXV_BIAS_2        0   [5:4]      0
    ' TXV_BIAS_2        0   [7:6]      0
    ' 
    ' TXV_GAIN_MODE_2   1   [1:0]      0     00 = most gain
    ' TXV_CH_BIAS_2     1    [3:2]     0
    '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''

    <XmlIgnore()>
    Protected pvt_TXV_GAIN_MODE_2 As UShort
    ''' <summary>
    ''' DefaultValue of 0 lets XmlSerializer leave this property out of the output while it still
    ''' holds 0, so a saved file records only non-zero fields; the field above is XmlIgnore'd so the
    ''' value is written once, under the property name.
    ''' </summary>
    <DefaultValue(CType(0, UShort))>
    Public Overridable Property TXV_GAIN_MODE_2 As UShort
        Get
            ' With the interface closed, no device access happens and the getter returns whatever
            ' was last stored or read, which starts at 0 for a new object. Serializing the object
            ' while the interface is open runs this getter, so each serialized property costs one
            ' device read.
            If IoInterface.IsOpen Then Read_TXV_BIAS(2)
            ' The read notification is raised after the refresh, so a listener sees the access
            ' only once the cached value reflects the device (or the cache alone when the
            ' interface is closed).
            Me.NotifyPropertyRead("TXV_GAIN_MODE_2")
            Return pvt_TXV_GAIN_MODE_2
        End Get
        Set(value As UShort)
            ' The refresh comes before the assignment on purpose: the getter relies on
            ' Read_TXV_BIAS(2) to bring the cached fields up to date, so running it after the new
            ' value is stored could replace that value with the old one from the device. Reading
            ' first brings the neighbouring fields of instance 2 up to date before the write sends
            ' them out together.
            If READ_MODIFY_WRITE And Me.IoInterface.IsOpen Then Read_TXV_BIAS(2)
            ' No range check happens here, so any UShort from 0 to 65535 is stored as given, even
            ' when the header gives the field only two bits.
            pvt_TXV_GAIN_MODE_2 = value
            ' Writing after the assignment is what makes the device receive the new value; when
            ' the interface is closed the value stays only in the cache until a later write
            ' through any property of instance 2.
            If Me.IoInterface.IsOpen Then Write_TXV_BIAS(2)
            ' The change notification is raised whether or not the device was written, so a bound
            ' view updates even while offline.
            Me.NotifyPropertyChanged("TXV_GAIN_MODE_2")
        End Set
    End Property
    ''' <summary>
    ''' Shares the suffix 2 with TXV_GAIN_MODE_2, and both properties call Read_TXV_BIAS(2) and
    ''' Write_TXV_BIAS(2), so a change to either one goes through the same register instance.
    ''' </summary>
    <XmlIgnore()>
    Protected pvt_TXV_CH_BIAS_2 As UShort
    <DefaultValue(CType(0, UShort))>
    Public Overridable Property TXV_CH_BIAS_2 As UShort
        Get
            If IoInterface.IsOpen Then Read_TXV_BIAS(2)
            Me.NotifyPropertyRead("TXV_CH_BIAS_2")
            Return pvt_TXV_CH_BIAS_2
        End Get
        Set(value As UShort)
            ' Uses VB And, not AndAlso, so IoInterface.IsOpen is evaluated even when
            ' READ_MODIFY_WRITE is off; the refresh still runs only when both are true.
            If READ_MODIFY_WRITE And Me.IoInterface.IsOpen Then Read_TXV_BIAS(2)
            pvt_TXV_CH_BIAS_2 = value
            If Me.IoInterface.IsOpen Then Write_TXV_BIAS(2)
            Me.NotifyPropertyChanged("TXV_CH_BIAS_2")
        End Set
    End Property
    ''' <summary>
    ''' Starts the properties of instance 3; unlike instance 2, it adds an RSV_ field, and in this
    ''' region the instances run from 2 to 4 with no properties for 1.
    ''' </summary>
    <XmlIgnore()>
    Protected pvt_RSV_TXV_BIAS_3 As UShort
    <DefaultValue(CType(0, UShort))>
    Public Overridable Property RSV_TXV_BIAS_3 As UShort
        Get
            If IoInterface.IsOpen Then Read_TXV_BIAS(3)
            Me.NotifyPropertyRead("RSV_TXV_BIAS_3")
            Return pvt_RSV_TXV_BIAS_3
        End Get
        Set(value As UShort)
            ' Setting a field of instance 3 never touches instance 2: the refresh and write both
            ' use index 3, so, for example, setting RSV_TXV_BIAS_3 to 1 leaves TXV_GAIN_MODE_2 as
            ' it was.
            If READ_MODIFY_WRITE And Me.IoInterface.IsOpen Then Read_TXV_BIAS(3)
            pvt_RSV_TXV_BIAS_3 = value
            If Me.IoInterface.IsOpen Then Write_TXV_BIAS(3)
            Me.NotifyPropertyChanged("RSV_TXV_BIAS_3")
        End Set
    End Property
    <XmlIgnore()>
    Protected pvt_TXV_GAIN_MODE_3 As UShort
    <DefaultValue(CType(0, UShort))>
    Public Overridable Property TXV_GAIN_MODE_3 As UShort
        Get
            ' Reading TXV_GAIN_MODE_3 and then TXV_CH_BIAS_3 with the interface open performs two
            ' separate calls to Read_TXV_BIAS(3), one per getter; there is no caching between
            ' accesses.
            If IoInterface.IsOpen Then Read_TXV_BIAS(3)
            Me.NotifyPropertyRead("TXV_GAIN_MODE_3")
            Return pvt_TXV_GAIN_MODE_3
        End Get
        Set(value As UShort)
            If READ_MODIFY_WRITE And Me.IoInterface.IsOpen Then Read_TXV_BIAS(3)
            pvt_TXV_GAIN_MODE_3 = value
            ' With READ_MODIFY_WRITE on and the interface open, this setter talks to the device
            ' twice: once in the refresh above and once in this write.
            If Me.IoInterface.IsOpen Then Write_TXV_BIAS(3)
            Me.NotifyPropertyChanged("TXV_GAIN_MODE_3")
        End Set
    End Property
    <XmlIgnore()>
    Protected pvt_TXV_CH_BIAS_3 As UShort
    <DefaultValue(CType(0, UShort))>
    Public Overridable Property TXV_CH_BIAS_3 As UShort
        Get
            If IoInterface.IsOpen Then Read_TXV_BIAS(3)
            Me.NotifyPropertyRead("TXV_CH_BIAS_3")
            Return pvt_TXV_CH_BIAS_3
        End Get
        Set(value As UShort)
            If READ_MODIFY_WRITE And Me.IoInterface.IsOpen Then Read_TXV_BIAS(3)
            pvt_TXV_CH_BIAS_3 = value
            If Me.IoInterface.IsOpen Then Write_TXV_BIAS(3)
            Me.NotifyPropertyChanged("TXV_CH_BIAS_3")
        End Set
    End Property
    ''' <summary>
    ''' Begins instance 4, which has the same three fields (RSV_, gain mode and CH bias) as instance
    ''' 3 and is refreshed and written only through index 4.
    ''' </summary>
    <XmlIgnore()>
    Protected pvt_RSV_TXV_BIAS_4 As UShort
    <DefaultValue(CType(0, UShort))>
    Public Overridable Property RSV_TXV_BIAS_4 As UShort
        Get
            If IoInterface.IsOpen Then Read_TXV_BIAS(4)
            Me.NotifyPropertyRead("RSV_TXV_BIAS_4")
            Return pvt_RSV_TXV_BIAS_4
        End Get
        Set(value As UShort)
            If READ_MODIFY_WRITE And Me.IoInterface.IsOpen Then Read_TXV_BIAS(4)
            pvt_RSV_TXV_BIAS_4 = value
            If Me.IoInterface.IsOpen Then Write_TXV_BIAS(4)
            Me.NotifyPropertyChanged("RSV_TXV_BIAS_4")
        End Set
    End Property
    <XmlIgnore()>
    Protected pvt_TXV_GAIN_MODE_4 As UShort
    <DefaultValue(CType(0, UShort))>
    Public Overridable Property TXV_GAIN_MODE_4 As UShort
        Get
            If IoInterface.IsOpen Then Read_TXV_BIAS(4)
            Me.NotifyPropertyRead("TXV_GAIN_MODE_4")
            Return pvt_TXV_GAIN_MODE_4
        End Get
        Set(value As UShort)
            If READ_MODIFY_WRITE And Me.IoInterface.IsOpen Then Read_TXV_BIAS(4)
            pvt_TXV_GAIN_MODE_4 = value
            ' Because the write depends only on IoInterface.IsOpen, the device is written even
            ' when READ_MODIFY_WRITE is off; in that case the other fields of instance 4 go out
            ' with whatever the cache held.
            If Me.IoInterface.IsOpen Then Write_TXV_BIAS(4)
            Me.NotifyPropertyChanged("TXV_GAIN_MODE_4")
        End Set
    End Property
    <XmlIgnore()>
    Protected pvt_TXV_CH_BIAS_4 As UShort
    <DefaultValue(CType(0, UShort))>
    Public Overridable Property TXV_CH_BIAS_4 As UShort
        Get
            If IoInterface.IsOpen Then Read_TXV_BIAS(4)
            Me.NotifyPropertyRead("TXV_CH_BIAS_4")
            Return pvt_TXV_CH_BIAS_4
        End Get
        Set(value As UShort)
            If READ_MODIFY_WRITE And Me.IoInterface.IsOpen Then Read_TXV_BIAS(4)
            pvt_TXV_CH_BIAS_4 = value
            ' The last TXV_BIAS setter follows the same refresh, assign, write and notify order as
            ' the others; changing that order here alone would make instance 4 behave differently
            ' from 2 and 3.
            If Me.IoInterface.IsOpen Then Write_TXV_BIAS(4)
            Me.NotifyPropertyChanged("TXV_CH_BIAS_4")
        End Set
    End Property

#End Region

#Region " RXH_SET "
    ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    '                                                            '
    ' Register:     RXH_SET
    ' Bytes:        4
    ' Address:      0x40C0 - 0x40C3
    '                                            
    ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    ' bits[6:0]
    ' - Sonata VGA gain 128 steps
    ' bits[8:7]
    ' - 00 = no phase shift
    ' - 01 = 90°
    ' - 10 = 180°
    ' - 11 = 270°
    ' bits[23:16]
    ' - Sonata VGA gain in dB (signed value)  
    '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    ' Name          Bit    Format   Reset    Description
    ' ------------- ----   ------   -----   ------------------
    ' RXH_GAIN_CTRL 0       [6:0]    0      RX high VGA gain 
    ' RXH_PHASE_CT  0       [8:7]    0      RX high phase control
    ' 
    ' RXH_VGA_VALUE 2     [23:16]    0      RX high VGA gain value
    '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    <XmlIgnore()>
    Protected pvt_RXH_PHASE_CTRL_1 As UShort
    ''' <summary>
    ''' RXH_SET uses indices 1 to 4, each with a phase field, a gain field and a VGA LUT value field
    ''' that share one Read_RXH_SET and Write_RXH_SET call.
    ''' </summary>
    <DefaultValue(CType(0, UShort))>
    Public Overridable Property RXH_PHASE_CTRL_1 As UShort
        Get
            ' By the header table the phase field is two bits, so 0 to 3 cover the four
            ' quarter-turn steps; for example, a value of 2 selects 180 degrees.
            If IoInterface.IsOpen Then Read_RXH_SET(1)
            Me.NotifyPropertyRead("RXH_PHASE_CTRL_1")
            Return pvt_RXH_PHASE_CTRL_1
        End Get
        Set(value As UShort)
            ' Refreshing before storing keeps RXH_GAIN_CTRL_1 and RXH_VGA_LUT_VALUE_1 at their
            ' current device values when only the phase of instance 1 is changed.
            If READ_MODIFY_WRITE And Me.IoInterface.IsOpen Then Read_RXH_SET(1)
            pvt_RXH_PHASE_CTRL_1 = value
            If Me.IoInterface.IsOpen Then Write_RXH_SET(1)
            Me.NotifyPropertyChanged("RXH_PHASE_CTRL_1")
        End Set
    End Property
    <XmlIgnore()>
    Protected pvt_RXH_GAIN_CTRL_1 As UShort
    ''' <summary>
    ''' The header gives the gain field seven bits, which allows values 0 to 127 for the 128 steps;
    ''' the property itself accepts anything up to 65535.
    ''' </summary>
    <DefaultValue(CType(0, UShort))>
    Public Overridable Property RXH_GAIN_CTRL_1 As UShort
        Get
            If IoInterface.IsOpen Then Read_RXH_SET(1)
            Me.NotifyPropertyRead("RXH_GAIN_CTRL_1")
            Return pvt_RXH_GAIN_CTRL_1
        End Get
        Set(value As UShort)
            If READ_MODIFY_WRITE And Me.IoInterface.IsOpen Then Read_RXH_SET(1)
            pvt_RXH_GAIN_CTRL_1 = value
            If Me.IoInterface.IsOpen Then Write_RXH_SET(1)
            Me.NotifyPropertyChanged("RXH_GAIN_CTRL_1")
        End Set
    End Property
    <XmlIgnore()>
    Protected pvt_RXH_VGA_LUT_VALUE_1 As UShort
    <DefaultValue(CType(0, UShort))>
    Public Overridable Property RXH_VGA_LUT_VALUE_1 As UShort
        Get
            ' Like the other getters, this one refreshes instance 1 first when the interface is
            ' open, then returns the cached field.
            If IoInterface.IsOpen Then Read_RXH_SET(1)
            Return pvt_RXH_VGA_LUT_VALUE_1
        End Get
        Set(value As UShort)
            If READ_MODIFY_WRITE And Me.IoInterface.IsOpen Then Read_RXH_SET(1)
            pvt_RXH_VGA_LUT_VALUE_1 = value
            If Me.IoInterface.IsOpen Then Write_RXH_SET(1)
            ' The change notification uses the property name as a string, so renaming the property
            ' needs the same change here for bound listeners to keep updating.
            Me.NotifyPropertyChanged("RXH_VGA_LUT_VALUE_1")
        End Set
    End Property

    <XmlIgnore()>
    Protected pvt_RXH_PHASE_CTRL_2 As UShort
    ''' <summary>
    ''' Instance 2 mirrors instance 1 field for field, and its properties touch the device only
    ''' through index 2.
    ''' </summary>
    <DefaultValue(CType(0, UShort))>
    Public Overridable Property RXH_PHASE_CTRL_2 As UShort
        Get
            If IoInterface.IsOpen Then Read_RXH_SET(2)
            Me.NotifyPropertyRead("RXH_PHASE_CTRL_2")
            Return pvt_RXH_PHASE_CTRL_2
        End Get
        Set(value As UShort)
            If READ_MODIFY_WRITE And Me.IoInterface.IsOpen Then Read_RXH_SET(2)
            pvt_RXH_PHASE_CTRL_2 = value
            If Me.IoInterface.IsOpen Then Write_RXH_SET(2)
            Me.NotifyPropertyChanged("RXH_PHASE_CTRL_2")
        End Set
    End Property
    <XmlIgnore()>
    Protected pvt_RXH_GAIN_CTRL_2 As UShort
    <DefaultValue(CType(0, UShort))>
    Public Overridable Property RXH_GAIN_CTRL_2 As UShort
        Get
            ' Reading RXH_PHASE_CTRL_2, RXH_GAIN_CTRL_2 and RXH_VGA_LUT_VALUE_2 in turn while open
            ' costs three Read_RXH_SET(2) calls, one per getter.
            If IoInterface.IsOpen Then Read_RXH_SET(2)
            Me.NotifyPropertyRead("RXH_GAIN_CTRL_2")
            Return pvt_RXH_GAIN_CTRL_2
        End Get
        Set(value As UShort)
            If READ_MODIFY_WRITE And Me.IoInterface.IsOpen Then Read_RXH_SET(2)
            pvt_RXH_GAIN_CTRL_2 = value
            If Me.IoInterface.IsOpen Then Write_RXH_SET(2)
            Me.NotifyPropertyChanged("RXH_GAIN_CTRL_2")
        End Set
    End Property
    <XmlIgnore()>
    Protected pvt_RXH_VGA_LUT_VALUE_2 As UShort
    <DefaultValue(CType(0, UShort))>
    Public Overridable Property RXH_VGA_LUT_VALUE_2 As UShort
        Get
            If IoInterface.IsOpen Then Read_RXH_SET(2)
            Return pvt_RXH_VGA_LUT_VALUE_2
        End Get
        Set(value As UShort)
            If READ_MODIFY_WRITE And Me.IoInterface.IsOpen Then Read_RXH_SET(2)
            pvt_RXH_VGA_LUT_VALUE_2 = value
            ' Writing the LUT value pushes instance 2 out through the same call the phase and gain
            ' setters use, so all three cached fields of instance 2 travel with it.
            If Me.IoInterface.IsOpen Then Write_RXH_SET(2)
            Me.NotifyPropertyChanged("RXH_VGA_LUT_VALUE_2")
        End Set
    End Property

    <XmlIgnore()>
    Protected pvt_RXH_PHASE_CTRL_3 As UShort
    ''' <summary>
    ''' Instance 3 follows the same layout, keyed to index 3.
    ''' </summary>
    <DefaultValue(CType(0, UShort))>
    Public Overridable Property RXH_PHASE_CTRL_3 As UShort
        Get
            If IoInterface.IsOpen Then Read_RXH_SET(3)
            Me.NotifyPropertyRead("RXH_PHASE_CTRL_3")
            Return pvt_RXH_PHASE_CTRL_3
        End Get
        Set(value As UShort)
            ' If READ_MODIFY_WRITE is off, no refresh happens, so stale cached values for the
            ' phase, gain and LUT fields of instance 3 may be written alongside the new one.
            If READ_MODIFY_WRITE And Me.IoInterface.IsOpen Then Read_RXH_SET(3)
            pvt_RXH_PHASE_CTRL_3 = value
            If Me.IoInterface.IsOpen Then Write_RXH_SET(3)
            Me.NotifyPropertyChanged("RXH_PHASE_CTRL_3")
        End Set
    End Property
    <XmlIgnore()>
    Protected pvt_RXH_GAIN_CTRL_3 As UShort
    <DefaultValue(CType(0, UShort))>
    Public Overridable Property RXH_GAIN_CTRL_3 As UShort
        Get
            If IoInterface.IsOpen Then Read_RXH_SET(3)
            Me.NotifyPropertyRead("RXH_GAIN_CTRL_3")
            Return pvt_RXH_GAIN_CTRL_3
        End Get
        Set(value As UShort)
            If READ_MODIFY_WRITE And Me.IoInterface.IsOpen Then Read_RXH_SET(3)
            pvt_RXH_GAIN_CTRL_3 = value
            If Me.IoInterface.IsOpen Then Write_RXH_SET(3)
            Me.NotifyPropertyChanged("RXH_GAIN_CTRL_3")
        End Set
    End Property
    <XmlIgnore()>
    Protected pvt_RXH_VGA_LUT_VALUE_3 As UShort
    <DefaultValue(CType(0, UShort))>
    Public Overridable Property RXH_VGA_LUT_VALUE_3 As UShort
        Get
            ' When the interface is closed this returns the last stored value without any device
            ' access.
            If IoInterface.IsOpen Then Read_RXH_SET(3)
            Return pvt_RXH_VGA_LUT_VALUE_3
        End Get
        Set(value As UShort)
            If READ_MODIFY_WRITE And Me.IoInterface.IsOpen Then Read_RXH_SET(3)
            pvt_RXH_VGA_LUT_VALUE_3 = value
            If Me.IoInterface.IsOpen Then Write_RXH_SET(3)
            Me.NotifyPropertyChanged("RXH_VGA_LUT_VALUE_3")
        End Set
    End Property

    <XmlIgnore()>
    Protected pvt_RXH_PHASE_CTRL_4 As UShort
    ''' <summary>
    ''' Instance 4 is the last RXH_SET instance here; its properties use only index 4.
    ''' </summary>
    <DefaultValue(CType(0, UShort))>
    Public Overridable Property RXH_PHASE_CTRL_4 As UShort
        Get
            If IoInterface.IsOpen Then Read_RXH_SET(4)
            Me.NotifyPropertyRead("RXH_PHASE_CTRL_4")
            Return pvt_RXH_PHASE_CTRL_4
        End Get
        Set(value As UShort)
            If READ_MODIFY_WRITE And Me.IoInterface.IsOpen Then Read_RXH_SET(4)
            pvt_RXH_PHASE_CTRL_4 = value
            ' Any exception raised while writing propagates out of the setter after the cache has
            ' already been updated, so the stored value and the device can then differ and no
            ' change notification is raised.
            If Me.IoInterface.IsOpen Then Write_RXH_SET(4)
            Me.NotifyPropertyChanged("RXH_PHASE_CTRL_4")
        End Set
    End Property
    <XmlIgnore()>
    Protected pvt_RXH_GAIN_CTRL_4 As UShort
    <DefaultValue(CType(0, UShort))>
    Public Overridable Property RXH_GAIN_CTRL_4 As UShort
        Get
            If IoInterface.IsOpen Then Read_RXH_SET(4)
            Me.NotifyPropertyRead("RXH_GAIN_CTRL_4")
            Return pvt_RXH_GAIN_CTRL_4
        End Get
        Set(value As UShort)
            If READ_MODIFY_WRITE And Me.IoInterface.IsOpen Then Read_RXH_SET(4)
            pvt_RXH_GAIN_CTRL_4 = value
            If Me.IoInterface.IsOpen Then Write_RXH_SET(4)
            Me.NotifyPropertyChanged("RXH_GAIN_CTRL_4")
        End Set
    End Property
    <XmlIgnore()>
    Protected pvt_RXH_VGA_LUT_VALUE_4 As UShort
    <DefaultValue(CType(0, UShort))>
    Public Overridable Property RXH_VGA_LUT_VALUE_4 As UShort
        Get
            If IoInterface.IsOpen Then Read_RXH_SET(4)
            ' The refresh precedes the return, so the value returned reflects the device at the
            ' moment of the call when the interface is open.
            Return pvt_RXH_VGA_LUT_VALUE_4
        End Get
        Set(value As UShort)
            If READ_MODIFY_WRITE And Me.IoInterface.IsOpen Then Read_RXH_SET(4)
            pvt_RXH_VGA_LUT_VALUE_4 = value
            If Me.IoInterface.IsOpen Then Write_RXH_SET(4)
            Me.NotifyPropertyChanged("RXH_VGA_LUT_VALUE_4")
        End Set
    End Property

#End Region

#Region " TXH_SET "

    ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    '                                                            '
    ' Register:     TXH_SET
    ' Bytes:        4
    ' Address:      0x40D0 - 0x40D2
    '                                            
    ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    ' bits[6:0]
    ' - Sonata VGA gain 128 steps
    ' bits[8:7]
    ' - 00 = no phase shift
    ' - 01 = 90°
    ' - 10 = 180°
    ' - 11 = 270°
    ' bit[15]
    ' - always 0
    ' bits[23:16]
    ' - spare
    '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    ' Name          Bit    Format   Reset    Description
    ' ------------- ----   ------   -----   ------------------
    ' TXH_GAIN_CTRL_1  0      [6:0]    0      TX high VGA gain 
    ' TXH_PHASE_CTRL_1  0      [8:7]    0      TX high phase control
    '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    <XmlIgnore()>
    Protected pvt_TXH_PHASE_CTRL_1 As UShort
    ''' <summary>
    ''' TXH_SET has the same phase, gain and LUT layout as RXH_SET, with indices 1 to 4 routed
    ''' through Read_TXH_SET and Write_TXH_SET instead.
    ''' </summary>
    <DefaultValue(CType(0, UShort))>
    Public Overridable Property TXH_PHASE_CTRL_1 As UShort
        Get
            ' Each getter call here refreshes instance 1 when open, so polling this property in a
            ' loop produces one device read per iteration.
            If IoInterface.IsOpen Then Read_TXH_SET(1)
            Me.NotifyPropertyRead("TXH_PHASE_CTRL_1")
            Return pvt_TXH_PHASE_CTRL_1
        End Get
        Set(value As UShort)
            ' Reading before assigning matters here too: because the write sends the cached state
            ' of instance 1, refreshing first keeps values set by other code on the device from
            ' being overwritten with older cached ones.
            If READ_MODIFY_WRITE And Me.IoInterface.IsOpen Then Read_TXH_SET(1)
            pvt_TXH_PHASE_CTRL_1 = value
            If Me.IoInterface.IsOpen Then Write_TXH_SET(1)
            Me.NotifyPropertyChanged("TXH_PHASE_CTRL_1")
        End Set
    End Property
    <XmlIgnore()>
    Protected pvt_TXH_GAIN_CTRL_1 As UShort
    ''' <summary>
    ''' By the header table the gain field has seven bits (0 to 127) and the phase field two bits,
    ''' with 1 meaning 90 degrees; the setter passes any UShort through unchanged.
    ''' </summary>
    <DefaultValue(CType(0, UShort))>
    Public Overridable Property TXH_GAIN_CTRL_1 As UShort
        Get
            If IoInterface.IsOpen Then Read_TXH_SET(1)
            Me.NotifyPropertyRead("TXH_GAIN_CTRL_1")
            Return pvt_TXH_GAIN_CTRL_1
        End Get
        Set(value As UShort)
            If READ_MODIFY_WRITE And Me.IoInterface.IsOpen Then Read_TXH_SET(1)
            pvt_TXH_GAIN_CTRL_1 = value
            If Me.IoInterface.IsOpen Then Write_TXH_SET(1)
            Me.NotifyPropertyChanged("TXH_GAIN_CTRL_1")
        End Set
    End Property
    <XmlIgnore()>
    Protected pvt_TXH_VGA_LUT_VALUE_1 As UShort
    <DefaultValue(CType(0, UShort))>
    Public Overridable Property TXH_VGA_LUT_VALUE_1 As UShort
        Get
            ' With the interface closed this getter does no device access and returns the cached
            ' LUT value.
            If IoInterface.IsOpen Then Read_TXH_SET(1)
            Return pvt_TXH_VGA_LUT_VALUE_1
        End Get
        Set(value As UShort)
            If READ_MODIFY_WRITE And Me.IoInterface.IsOpen Then Read_TXH_SET(1)
            pvt_TXH_VGA_LUT_VALUE_1 = value
            If Me.IoInterface.IsOpen Then Write_TXH_SET(1)
            Me.NotifyPropertyChanged("TXH_VGA_LUT_VALUE_1")
        End Set
    End Property

    <XmlIgnore()>
    Protected pvt_TXH_PHASE_CTRL_2 As UShort
    ''' <summary>
    ''' Instance 2 of TXH_SET uses index 2 for both refresh and write.
    ''' </summary>
    <DefaultValue(CType(0, UShort))>
    Public Overridable Property TXH_PHASE_CTRL_2 As UShort
        Get
            If IoInterface.IsOpen Then Read_TXH_SET(2)
            Me.NotifyPropertyRead("TXH_PHASE_CTRL_2")
            Return pvt_TXH_PHASE_CTRL_2
        End Get
        Set(value As UShort)
            If READ_MODIFY_WRITE And Me.IoInterface.IsOpen Then Read_TXH_SET(2)
            pvt_TXH_PHASE_CTRL_2 = value
            If Me.IoInterface.IsOpen Then Write_TXH_SET(2)
            Me.NotifyPropertyChanged("TXH_PHASE_CTRL_2")
        End Set
    End Property
    <XmlIgnore()>
    Protected pvt_TXH_GAIN_CTRL_2 As UShort
    <DefaultValue(CType(0, UShort))>
    Public Overridable Property TXH_GAIN_CTRL_2 As UShort
        Get
            If IoInterface.IsOpen Then Read_TXH_SET(2)
            Me.NotifyPropertyRead("TXH_GAIN_CTRL_2")
            Return pvt_TXH_GAIN_CTRL_2
        End Get
        Set(value As UShort)
            If READ_MODIFY_WRITE And Me.IoInterface.IsOpen Then Read_TXH_SET(2)
            pvt_TXH_GAIN_CTRL_2 = value
            ' The write follows the assignment so the new gain value is part of what goes to
            ' instance 2.
            If Me.IoInterface.IsOpen Then Write_TXH_SET(2)
            Me.NotifyPropertyChanged("TXH_GAIN_CTRL_2")
        End Set
    End Property
    <XmlIgnore()>
    Protected pvt_TXH_VGA_LUT_VALUE_2 As UShort
    <DefaultValue(CType(0, UShort))>
    Public Overridable Property TXH_VGA_LUT_VALUE_2 As UShort
        Get
            If IoInterface.IsOpen Then Read_TXH_SET(2)
            Return pvt_TXH_VGA_LUT_VALUE_2
        End Get
        Set(value As UShort)
            If READ_MODIFY_WRITE And Me.IoInterface.IsOpen Then Read_TXH_SET(2)
            pvt_TXH_VGA_LUT_VALUE_2 = value
            If Me.IoInterface.IsOpen Then Write_TXH_SET(2)
            Me.NotifyPropertyChanged("TXH_VGA_LUT_VALUE_2")
        End Set
    End Property

    <XmlIgnore()>
    Protected pvt_TXH_PHASE_CTRL_3 As UShort
    ''' <summary>
    ''' Instance 3 of TXH_SET repeats the layout with index 3.
    ''' </summary>
    <DefaultValue(CType(0, UShort))>
    Public Overridable Property TXH_PHASE_CTRL_3 As UShort
        Get
            If IoInterface.IsOpen Then Read_TXH_SET(3)
            Me.NotifyPropertyRead("TXH_PHASE_CTRL_3")
            Return pvt_TXH_PHASE_CTRL_3
        End Get
        Set(value As UShort)
            If READ_MODIFY_WRITE And Me.IoInterface.IsOpen Then Read_TXH_SET(3)
            pvt_TXH_PHASE_CTRL_3 = value
            If Me.IoInterface.IsOpen Then Write_TXH_SET(3)
            Me.NotifyPropertyChanged("TXH_PHASE_CTRL_3")
        End Set
    End Property
    <XmlIgnore()>
    Protected pvt_TXH_GAIN_CTRL_3 As UShort
    <DefaultValue(CType(0, UShort))>
    Public Overridable Property TXH_GAIN_CTRL_3 As UShort
        Get
            If IoInterface.IsOpen Then Read_TXH_SET(3)
            Me.NotifyPropertyRead("TXH_GAIN_CTRL_3")
            Return pvt_TXH_GAIN_CTRL_3
        End Get
        Set(value As UShort)
            If READ_MODIFY_WRITE And Me.IoInterface.IsOpen Then Read_TXH_SET(3)
            pvt_TXH_GAIN_CTRL_3 = value
            ' The notification comes last, after the write, so a listener that reads the property
            ' on change sees the value after the device update when the interface is open.
            If Me.IoInterface.IsOpen Then Write_TXH_SET(3)
            Me.NotifyPropertyChanged("TXH_GAIN_CTRL_3")
        End Set
    End Property
    <XmlIgnore()>
    Protected pvt_TXH_VGA_LUT_VALUE_3 As UShort
    <DefaultValue(CType(0, UShort))>
    Public Overridable Property TXH_VGA_LUT_VALUE_3 As UShort
        Get
            If IoInterface.IsOpen Then Read_TXH_SET(3)
            Return pvt_TXH_VGA_LUT_VALUE_3
        End Get
        Set(value As UShort)
            If READ_MODIFY_WRITE And Me.IoInterface.IsOpen Then Read_TXH_SET(3)
            pvt_TXH_VGA_LUT_VALUE_3 = value
            If Me.IoInterface.IsOpen Then Write_TXH_SET(3)
            Me.NotifyPropertyChanged("TXH_VGA_LUT_VALUE_3")
        End Set
    End Property

    <XmlIgnore()>
    Protected pvt_TXH_PHASE_CTRL_4 As UShort
    ''' <summary>
    ''' Instance 4 closes the TXH_SET group; its three properties go only through index 4.
    ''' </summary>
    <DefaultValue(CType(0, UShort))>
    Public Overridable Property TXH_PHASE_CTRL_4 As UShort
        Get
            If IoInterface.IsOpen Then Read_TXH_SET(4)
            Me.NotifyPropertyRead("TXH_PHASE_CTRL_4")
            Return pvt_TXH_PHASE_CTRL_4
        End Get
        Set(value As UShort)
            If READ_MODIFY_WRITE And Me.IoInterface.IsOpen Then Read_TXH_SET(4)
            pvt_TXH_PHASE_CTRL_4 = value
            If Me.IoInterface.IsOpen Then Write_TXH_SET(4)
            Me.NotifyPropertyChanged("TXH_PHASE_CTRL_4")
        End Set
    End Property
    <XmlIgnore()>
    Protected pvt_TXH_GAIN_CTRL_4 As UShort
    <DefaultValue(CType(0, UShort))>
    Public Overridable Property TXH_GAIN_CTRL_4 As UShort
        Get
            If IoInterface.IsOpen Then Read_TXH_SET(4)
            Me.NotifyPropertyRead("TXH_GAIN_CTRL_4")
            Return pvt_TXH_GAIN_CTRL_4
        End Get
        Set(value As UShort)
            If READ_MODIFY_WRITE And Me.IoInterface.IsOpen Then Read_TXH_SET(4)
            pvt_TXH_GAIN_CTRL_4 = value
            If Me.IoInterface.IsOpen Then Write_TXH_SET(4)
            Me.NotifyPropertyChanged("TXH_GAIN_CTRL_4")
        End Set
    End Property
    <XmlIgnore()>
    Protected pvt_TXH_VGA_LUT_VALUE_4 As UShort
    <DefaultValue(CType(0, UShort))>
    Public Overridable Property TXH_VGA_LUT_VALUE_4 As UShort
        Get
            If IoInterface.IsOpen Then Read_TXH_SET(4)
            Return pvt_TXH_VGA_LUT_VALUE_4
        End Get
        Set(value As UShort)
            If READ_MODIFY_WRITE And Me.IoInterface.IsOpen Then Read_TXH_SET(4)
            pvt_TXH_VGA_LUT_VALUE_4 = value
            If Me.IoInterface.IsOpen Then Write_TXH_SET(4)
            ' Listeners receive the change notification even when the interface is closed and no
            ' write took place.
            Me.NotifyPropertyChanged("TXH_VGA_LUT_VALUE_4")
        End Set
    End Property


#End Region


#Region " RXH_BIAS and bistalbe"
    ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    '                                                            '
    ' Register:     RXH_BIAS
    ' Bytes:        2
    ' Address:      0x40C4 - 0x40C7
    ' - Bits marked with * are configurable through I2C
    '                                            
    ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    ' Name          Bits   Format   Reset    Description
    ' ------------- ----   ------   -----   ------------------
    ' RXH_GAIN_MOD   0     [1:0]    0     00 = Most gain
    ' RXH_CH_BIAS    0     [3:2]    0     Internal impedance bias ??
    ' 
    ' 
    ' RXH_GAIN_MODE  1     [1:0]
    ' RXH_CH_BIAS    1     [3:2]
    '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    <XmlIgnore()>
    Protected pvt_RSV_RXH_BIAS_1 As UShort
    ''' <summary>
    ''' RXH_BIAS exposes only instances 1 and 2, each with an RSV_ field, a gain mode field and a CH
    ''' bias field sharing one Read_RXH_BIAS and Write_RXH_BIAS call.
    ''' </summary>
    <DefaultValue(CType(0, UShort))>
    Public Overridable Property RSV_RXH_BIAS_1 As UShort
        Get
            If IoInterface.IsOpen Then Read_RXH_BIAS(1)
            Me.NotifyPropertyRead("RSV_RXH_BIAS_1")
            Return pvt_RSV_RXH_BIAS_1
        End Get
        Set(value As UShort)
            ' With READ_MODIFY_WRITE on and the interface open, the refresh keeps RXH_GAIN_MODE_1
            ' and RXH_CH_BIAS_1 at their device values before the RSV_ field is changed and
            ' written.
            If READ_MODIFY_WRITE And Me.IoInterface.IsOpen Then Read_RXH_BIAS(1)
            pvt_RSV_RXH_BIAS_1 = value
            If Me.IoInterface.IsOpen Then Write_RXH_BIAS(1)
            Me.NotifyPropertyChanged("RSV_RXH_BIAS_1")
        End Set
    End Property
    <XmlIgnore()>
    Protected pvt_RXH_GAIN_MODE_1 As UShort
    ''' <summary>
    ''' The header lists the gain mode as a two-bit field where 0 gives the most gain, so 0 is also
    ''' the reset and DefaultValue for this property.
    ''' </summary>
    <DefaultValue(CType(0, UShort))>
    Public Overridable Property RXH_GAIN_MODE_1 As UShort
        Get
            If IoInterface.IsOpen Then Read_RXH_BIAS(1)
            Me.NotifyPropertyRead("RXH_GAIN_MODE_1")
            Return pvt_RXH_GAIN_MODE_1
        End Get
        Set(value As UShort)
            If READ_MODIFY_WRITE And Me.IoInterface.IsOpen Then Read_RXH_BIAS(1)
            pvt_RXH_GAIN_MODE_1 = value
            If Me.IoInterface.IsOpen Then Write_RXH_BIAS(1)
            Me.NotifyPropertyChanged("RXH_GAIN_MODE_1")
        End Set
    End Property
    <XmlIgnore()>
    Protected pvt_RXH_CH_BIAS_1 As UShort
    <DefaultValue(CType(0, UShort))>
    Public Overridable Property RXH_CH_BIAS_1 As UShort
        Get
            If IoInterface.IsOpen Then Read_RXH_BIAS(1)
            Me.NotifyPropertyRead("RXH_CH_BIAS_1")
            Return pvt_RXH_CH_BIAS_1
        End Get
        Set(value As UShort)
            If READ_MODIFY_WRITE And Me.IoInterface.IsOpen Then Read_RXH_BIAS(1)
            pvt_RXH_CH_BIAS_1 = value
            ' Setting RXH_CH_BIAS_1 while offline only updates the cache; the value reaches the
            ' device the next time any instance 1 property of RXH_BIAS is written while the
            ' interface is open.
            If Me.IoInterface.IsOpen Then Write_RXH_BIAS(1)
            Me.NotifyPropertyChanged("RXH_CH_BIAS_1")
        End Set
    End Property

    <XmlIgnore()>
    Protected pvt_RSV_RXH_BIAS_2 As UShort
    ''' <summary>
    ''' Instance 2 of RXH_BIAS mirrors instance 1, keyed to index 2.
    ''' </summary>
    <DefaultValue(CType(0, UShort))>
    Public Overridable Property RSV_RXH_BIAS_2 As UShort
        Get
            If IoInterface.IsOpen Then Read_RXH_BIAS(2)
            Me.NotifyPropertyRead("RSV_RXH_BIAS_2")
            Return pvt_RSV_RXH_BIAS_2
        End Get
        Set(value As UShort)
            If READ_MODIFY_WRITE And Me.IoInterface.IsOpen Then Read_RXH_BIAS(2)
            pvt_RSV_RXH_BIAS_2 = value
            If Me.IoInterface.IsOpen Then Write_RXH_BIAS(2)
            Me.NotifyPropertyChanged("RSV_RXH_BIAS_2")
        End Set
    End Property
    <XmlIgnore()>
    Protected pvt_RXH_GAIN_MODE_2 As UShort
    <DefaultValue(CType(0, UShort))>
    Public Overridable Property RXH_GAIN_MODE_2 As UShort
        Get
            ' The refresh runs before the read notification, so listeners are told only after the
            ' cache holds the latest device value.
            If IoInterface.IsOpen Then Read_RXH_BIAS(2)
            Me.NotifyPropertyRead("RXH_GAIN_MODE_2")
            Return pvt_RXH_GAIN_MODE_2
        End Get
        Set(value As UShort)
            If READ_MODIFY_WRITE And Me.IoInterface.IsOpen Then Read_RXH_BIAS(2)
            pvt_RXH_GAIN_MODE_2 = value
            If Me.IoInterface.IsOpen Then Write_RXH_BIAS(2)
            Me.NotifyPropertyChanged("RXH_GAIN_MODE_2")
        End Set
    End Property
    <XmlIgnore()>
    Protected pvt_RXH_CH_BIAS_2 As UShort
    <DefaultValue(CType(0, UShort))>
    Public Overridable Property RXH_CH_BIAS_2 As UShort
        Get
            ' Reading all three instance 2 properties while open triggers three Read_RXH_BIAS(2)
            ' calls, one per getter.
            If IoInterface.IsOpen Then Read_RXH_BIAS(2)
            Me.NotifyPropertyRead("RXH_CH_BIAS_2")
            Return pvt_RXH_CH_BIAS_2
        End Get
        Set(value As UShort)
            If READ_MODIFY_WRITE And Me.IoInterface.IsOpen Then Read_RXH_BIAS(2)
            pvt_RXH_CH_BIAS_2 = value
            If Me.IoInterface.IsOpen Then Write_RXH_BIAS(2)
            ' The last setter in this file keeps the shared order: optional refresh, store, write
            ' when open, then notify.
            Me.NotifyPropertyChanged("RXH_CH_BIAS_2")
        End Set
    End Property

#End Region

End Class
