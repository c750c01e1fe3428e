' Keeps cached UShort copies of per-index receive and transmit amplitude-control values (phase,
' gain, lookup values) and per-index bias fields, and mirrors them to the device through the
' object's I/O interface. Each getter first calls its group's read routine for index 1 to 4 while
' the interface is open, then returns the private field, so every property read goes to the
' device. Each setter may read the group first when READ_MODIFY_WRITE is set, stores the value,
' writes the group back while the interface is open, and always raises NotifyPropertyChanged.
' Properties that share an index and a read/write routine pair share one device transfer.
Option Explicit On
 Option Strict On

Partial Public Class F5xx8

    Implements System.ComponentModel.INotifyPropertyChanged

#Region " Device Properties "

#Region "Rx/Tx Amplitude Control Voltage Feedthrough Registers"
    ''' <summary>
    ''' The getter returns the private field right after Read_RXV_SET(1), so an up-to-date result
    ''' depends on that call storing the device value into pvt_RXV_VGA_LUT_VALUE_1. Unlike the phase
    ''' and gain properties, the lookup-value getters do not call NotifyPropertyRead. Code that
    ''' watches read notifications will never see these properties.
    ''' </summary>
    Public Overridable Property RXV_VGA_LUT_VALUE_1() As UShort
        Get
            ' While the interface is closed, no read happens and the getter returns whatever value
            ' was last cached, including values set while offline.
            If Me.IoInterface.IsOpen Then _
            Read_RXV_SET(1)
            Return Me.pvt_RXV_VGA_LUT_VALUE_1
        End Get
        Set(ByVal Value As UShort)
            ' The group is reloaded before the field is overwritten, so that the other fields
            ' filled by Read_RXV_SET(1) hold device values, not stale cached ones, when
            ' Write_RXV_SET(1) runs. When READ_MODIFY_WRITE is off, the write uses whatever the
            ' cache already holds.
            If Me.READ_MODIFY_WRITE And Me.IoInterface.IsOpen Then _
            Me.Read_RXV_SET(1)
            Me.pvt_RXV_VGA_LUT_VALUE_1 = Value
            ' While the interface is closed, the new value stays only in the cache. Nothing in
            ' this setter pushes it to the device later.
            If Me.IoInterface.IsOpen Then _
            Me.Write_RXV_SET(1)
            ' The change notification is raised even when nothing reached the device, so bound
            ' views show the cached value regardless of connection state.
            NotifyPropertyChanged("RXV_VGA_LUT_VALUE_1")
        End Set
    End Property

    ''' <summary>
    ''' RXV_PHASE_CTRL_2, RXV_GAIN_CTRL_2 and RXV_VGA_LUT_VALUE_2 all refresh through
    ''' Read_RXV_SET(2). Reading all three properties therefore performs three separate device reads
    ''' of the same group, one per getter.
    ''' </summary>
    Public Overridable Property RXV_PHASE_CTRL_2() As UShort
        Get
            If Me.IoInterface.IsOpen Then _
            Me.Read_RXV_SET(2)
            ' The read notification is raised after the device refresh and before the return, and
            ' it is raised even when the interface is closed and no read took place.
            Me.NotifyPropertyRead("RXV_PHASE_CTRL_2")
            Return Me.pvt_RXV_PHASE_CTRL_2
        End Get
        Set(ByVal Value As UShort)
            ' Example: with READ_MODIFY_WRITE on and the interface open, setting this property to
            ' 12 first runs Read_RXV_SET(2), then stores 12, then runs Write_RXV_SET(2). That is
            ' two device transfers for one assignment. With the interface closed, only the store
            ' and the notification happen.
            If Me.READ_MODIFY_WRITE And Me.IoInterface.IsOpen Then _
            Me.Read_RXV_SET(2)
            Me.pvt_RXV_PHASE_CTRL_2 = Value
            If Me.IoInterface.IsOpen Then _
            Me.Write_RXV_SET(2)
            NotifyPropertyChanged("RXV_PHASE_CTRL_2")
        End Set
    End Property

    ''' <summary>
    ''' Shares index 2 and the Read_RXV_SET(2)/Write_RXV_SET(2) pair with the phase and lookup-value
    ''' properties. A write here also sends whatever those fields currently cache, if the routine
    ''' writes the group as a whole.
    ''' </summary>
    Public Overridable Property RXV_GAIN_CTRL_2() As UShort
        Get
            If Me.IoInterface.IsOpen Then _
            Me.Read_RXV_SET(2)
            Me.NotifyPropertyRead("RXV_GAIN_CTRL_2")
            Return Me.pvt_RXV_GAIN_CTRL_2
        End Get
        Set(ByVal Value As UShort)
            ' Under Option Strict On, callers must convert wider integers explicitly (for example
            ' with CUShort) before assigning. That limits the value to 0 through 65535 before it
            ' reaches this setter.
            If Me.READ_MODIFY_WRITE And Me.IoInterface.IsOpen Then _
            Me.Read_RXV_SET(2)
            Me.pvt_RXV_GAIN_CTRL_2 = Value
            If Me.IoInterface.IsOpen Then _
            Me.Write_RXV_SET(2)
            NotifyPropertyChanged("RXV_GAIN_CTRL_2")
        End Set
    End Property

    ''' <summary>
    ''' Like the other lookup-value getters, this one refreshes through the shared index-2 read but
    ''' raises no read notification.
    ''' </summary>
    Public Overridable Property RXV_VGA_LUT_VALUE_2() As UShort
        Get
            If Me.IoInterface.IsOpen Then _
            Me.Read_RXV_SET(2)
            Return Me.pvt_RXV_VGA_LUT_VALUE_2
        End Get
        Set(ByVal Value As UShort)
            ' The read-before-write keeps the phase and gain values for index 2 from being
            ' overwritten by cached copies when the lookup value alone changes.
            If Me.READ_MODIFY_WRITE And Me.IoInterface.IsOpen Then _
            Me.Read_RXV_SET(2)
            Me.pvt_RXV_VGA_LUT_VALUE_2 = Value
            If Me.IoInterface.IsOpen Then _
            Me.Write_RXV_SET(2)
            NotifyPropertyChanged("RXV_VGA_LUT_VALUE_2")
        End Set
    End Property

    ''' <summary>
    ''' Index 3 follows the same read, store, write, notify sequence through Read_RXV_SET(3) and
    ''' Write_RXV_SET(3).
    ''' </summary>
    Public Overridable Property RXV_PHASE_CTRL_3() As UShort
        Get
            If Me.IoInterface.IsOpen Then _
            Me.Read_RXV_SET(3)
            Me.NotifyPropertyRead("RXV_PHASE_CTRL_3")
            Return Me.pvt_RXV_PHASE_CTRL_3
        End Get
        Set(ByVal Value As UShort)
            ' Because READ_MODIFY_WRITE and IsOpen are joined with And rather than AndAlso, both
            ' operands are evaluated on every set. Only the read itself depends on both being
            ' true.
            If Me.READ_MODIFY_WRITE And Me.IoInterface.IsOpen Then _
            Me.Read_RXV_SET(3)
            Me.pvt_RXV_PHASE_CTRL_3 = Value
            If Me.IoInterface.IsOpen Then _
            Me.Write_RXV_SET(3)
            NotifyPropertyChanged("RXV_PHASE_CTRL_3")
        End Set
    End Property

    ''' <summary>
    ''' Shares index 3 with the phase and lookup-value properties. Setting it can change what their
    ''' next cached-only read returns, because the preceding Read_RXV_SET(3) may reload them.
    ''' </summary>
    Public Overridable Property RXV_GAIN_CTRL_3() As UShort
        Get
            If Me.IoInterface.IsOpen Then _
            Me.Read_RXV_SET(3)
            Me.NotifyPropertyRead("RXV_GAIN_CTRL_3")
            Return Me.pvt_RXV_GAIN_CTRL_3
        End Get
        Set(ByVal Value As UShort)
            If Me.READ_MODIFY_WRITE And Me.IoInterface.IsOpen Then _
            Me.Read_RXV_SET(3)
            Me.pvt_RXV_GAIN_CTRL_3 = Value
            If Me.IoInterface.IsOpen Then _
            Me.Write_RXV_SET(3)
            NotifyPropertyChanged("RXV_GAIN_CTRL_3")
        End Set
    End Property

    ''' <summary>
    ''' Returns the cached index-3 lookup value after a refresh while open. No read notification is
    ''' raised.
    ''' </summary>
    Public Overridable Property RXV_VGA_LUT_VALUE_3() As UShort
        Get
            If Me.IoInterface.IsOpen Then _
            Me.Read_RXV_SET(3)
            Return Me.pvt_RXV_VGA_LUT_VALUE_3
        End Get
        Set(ByVal Value As UShort)
            If Me.READ_MODIFY_WRITE And Me.IoInterface.IsOpen Then _
            Me.Read_RXV_SET(3)
            Me.pvt_RXV_VGA_LUT_VALUE_3 = Value
            If Me.IoInterface.IsOpen Then _
            Me.Write_RXV_SET(3)
            NotifyPropertyChanged("RXV_VGA_LUT_VALUE_3")
        End Set
    End Property

    ''' <summary>
    ''' Index 4 is the highest index used in this group. Each property passes its index as a
    ''' literal, so a new index means a new property with its own private field and routine
    ''' argument.
    ''' </summary>
    Public Overridable Property RXV_PHASE_CTRL_4() As UShort
        Get
            If Me.IoInterface.IsOpen Then _
            Me.Read_RXV_SET(4)
            Me.NotifyPropertyRead("RXV_PHASE_CTRL_4")
            Return Me.pvt_RXV_PHASE_CTRL_4
        End Get
        Set(ByVal Value As UShort)
            If Me.READ_MODIFY_WRITE And Me.IoInterface.IsOpen Then _
            Me.Read_RXV_SET(4)
            Me.pvt_RXV_PHASE_CTRL_4 = Value
            If Me.IoInterface.IsOpen Then _
            Me.Write_RXV_SET(4)
            NotifyPropertyChanged("RXV_PHASE_CTRL_4")
        End Set
    End Property

    ''' <summary>
    ''' Gain for index 4 is refreshed and written through the same routine pair as phase and lookup
    ''' value 4.
    ''' </summary>
    Public Overridable Property RXV_GAIN_CTRL_4() As UShort
        Get
            If Me.IoInterface.IsOpen Then _
            Me.Read_RXV_SET(4)
            Me.NotifyPropertyRead("RXV_GAIN_CTRL_4")
            Return Me.pvt_RXV_GAIN_CTRL_4
        End Get
        Set(ByVal Value As UShort)
            If Me.READ_MODIFY_WRITE And Me.IoInterface.IsOpen Then _
            Me.Read_RXV_SET(4)
            ' The store happens between the optional read and the write. Reversing that order
            ' would let the read overwrite the new value before it is sent.
            Me.pvt_RXV_GAIN_CTRL_4 = Value
            If Me.IoInterface.IsOpen Then _
            Me.Write_RXV_SET(4)
            NotifyPropertyChanged("RXV_GAIN_CTRL_4")
        End Set
    End Property

    ''' <summary>
    ''' Lookup value for index 4. It has the same cache and device behaviour as the other
    ''' lookup-value properties and no read notification.
    ''' </summary>
    Public Overridable Property RXV_VGA_LUT_VALUE_4() As UShort
        Get
            If Me.IoInterface.IsOpen Then _
            Me.Read_RXV_SET(4)
            Return Me.pvt_RXV_VGA_LUT_VALUE_4
        End Get
        Set(ByVal Value As UShort)
            If Me.READ_MODIFY_WRITE And Me.IoInterface.IsOpen Then _
            Me.Read_RXV_SET(4)
            Me.pvt_RXV_VGA_LUT_VALUE_4 = Value
            If Me.IoInterface.IsOpen Then _
            Me.Write_RXV_SET(4)
            NotifyPropertyChanged("RXV_VGA_LUT_VALUE_4")
        End Set
    End Property

    ''' <summary>
    ''' Transmit values use a separate routine pair, Read_TXV_SET and Write_TXV_SET. Changing a
    ''' transmit property never calls the receive routines, and a receive property never calls
    ''' these.
    ''' </summary>
    Public Overridable Property TXV_PHASE_CTRL_1() As UShort
        Get
            If Me.IoInterface.IsOpen Then _
            Me.Read_TXV_SET(1)
            Me.NotifyPropertyRead("TXV_PHASE_CTRL_1")
            Return Me.pvt_TXV_PHASE_CTRL_1
        End Get
        Set(ByVal Value As UShort)
            ' With READ_MODIFY_WRITE on, the transmit group for index 1 is reloaded before only
            ' this field is replaced, so the gain and lookup values for index 1 go back out
            ' unchanged from the device's point of view.
            If Me.READ_MODIFY_WRITE And Me.IoInterface.IsOpen Then _
            Me.Read_TXV_SET(1)
            Me.pvt_TXV_PHASE_CTRL_1 = Value
            If Me.IoInterface.IsOpen Then _
            Me.Write_TXV_SET(1)
            NotifyPropertyChanged("TXV_PHASE_CTRL_1")
        End Set
    End Property

    ''' <summary>
    ''' Shares Read_TXV_SET(1)/Write_TXV_SET(1) with the phase and lookup-value properties for
    ''' transmit index 1.
    ''' </summary>
    Public Overridable Property TXV_GAIN_CTRL_1() As UShort
        Get
            If Me.IoInterface.IsOpen Then _
            Me.Read_TXV_SET(1)
            Me.NotifyPropertyRead("TXV_GAIN_CTRL_1")
            Return Me.pvt_TXV_GAIN_CTRL_1
        End Get
        Set(ByVal Value As UShort)
            If Me.READ_MODIFY_WRITE And Me.IoInterface.IsOpen Then _
            Me.Read_TXV_SET(1)
            Me.pvt_TXV_GAIN_CTRL_1 = Value
            If Me.IoInterface.IsOpen Then _
            Me.Write_TXV_SET(1)
            NotifyPropertyChanged("TXV_GAIN_CTRL_1")
        End Set
    End Property

    ''' <summary>
    ''' The transmit lookup value for index 1 is refreshed on every get while open and, like its
    ''' receive counterparts, raises no read notification.
    ''' </summary>
    Public Overridable Property TXV_VGA_LUT_VALUE_1() As UShort
        Get
            If Me.IoInterface.IsOpen Then _
            Me.Read_TXV_SET(1)
            Return Me.pvt_TXV_VGA_LUT_VALUE_1
        End Get
        Set(ByVal Value As UShort)
            If Me.READ_MODIFY_WRITE And Me.IoInterface.IsOpen Then _
            Me.Read_TXV_SET(1)
            Me.pvt_TXV_VGA_LUT_VALUE_1 = Value
            If Me.IoInterface.IsOpen Then _
            Me.Write_TXV_SET(1)
            NotifyPropertyChanged("TXV_VGA_LUT_VALUE_1")
        End Set
    End Property

    ''' <summary>
    ''' Transmit index 2 follows the same pattern. Each get here and in the two sibling properties
    ''' triggers its own Read_TXV_SET(2).
    ''' </summary>
    Public Overridable Property TXV_PHASE_CTRL_2() As UShort
        Get
            If Me.IoInterface.IsOpen Then _
            Me.Read_TXV_SET(2)
            Me.NotifyPropertyRead("TXV_PHASE_CTRL_2")
            Return Me.pvt_TXV_PHASE_CTRL_2
        End Get
        Set(ByVal Value As UShort)
            If Me.READ_MODIFY_WRITE And Me.IoInterface.IsOpen Then _
            Me.Read_TXV_SET(2)
            Me.pvt_TXV_PHASE_CTRL_2 = Value
            If Me.IoInterface.IsOpen Then _
            Me.Write_TXV_SET(2)
            NotifyPropertyChanged("TXV_PHASE_CTRL_2")
        End Set
    End Property

    ''' <summary>
    ''' Gain for transmit index 2. The notification name passed matches the property name so that
    ''' binding clients can resolve it.
    ''' </summary>
    Public Overridable Property TXV_GAIN_CTRL_2() As UShort
        Get
            If Me.IoInterface.IsOpen Then _
            Me.Read_TXV_SET(2)
            Me.NotifyPropertyRead("TXV_GAIN_CTRL_2")
            Return Me.pvt_TXV_GAIN_CTRL_2
        End Get
        Set(ByVal Value As UShort)
            If Me.READ_MODIFY_WRITE And Me.IoInterface.IsOpen Then _
            Me.Read_TXV_SET(2)
            Me.pvt_TXV_GAIN_CTRL_2 = Value
            If Me.IoInterface.IsOpen Then _
            Me.Write_TXV_SET(2)
            NotifyPropertyChanged("TXV_GAIN_CTRL_2")
        End Set
    End Property

    ''' <summary>
    ''' Transmit lookup value for index 2, with the same cache behaviour and no read notification.
    ''' </summary>
    Public Overridable Property TXV_VGA_LUT_VALUE_2() As UShort
        Get
            If Me.IoInterface.IsOpen Then _
            Me.Read_TXV_SET(2)
            Return Me.pvt_TXV_VGA_LUT_VALUE_2
        End Get
        Set(ByVal Value As UShort)
            If Me.READ_MODIFY_WRITE And Me.IoInterface.IsOpen Then _
            Me.Read_TXV_SET(2)
            Me.pvt_TXV_VGA_LUT_VALUE_2 = Value
            If Me.IoInterface.IsOpen Then _
            Me.Write_TXV_SET(2)
            NotifyPropertyChanged("TXV_VGA_LUT_VALUE_2")
        End Set
    End Property

    ''' <summary>
    ''' Transmit index 3 phase is refreshed through Read_TXV_SET(3) before the read notification and
    ''' the return.
    ''' </summary>
    Public Overridable Property TXV_PHASE_CTRL_3() As UShort
        Get
            If Me.IoInterface.IsOpen Then _
            Me.Read_TXV_SET(3)
            Me.NotifyPropertyRead("TXV_PHASE_CTRL_3")
            Return Me.pvt_TXV_PHASE_CTRL_3
        End Get
        Set(ByVal Value As UShort)
            If Me.READ_MODIFY_WRITE And Me.IoInterface.IsOpen Then _
            Me.Read_TXV_SET(3)
            Me.pvt_TXV_PHASE_CTRL_3 = Value
            If Me.IoInterface.IsOpen Then _
            Me.Write_TXV_SET(3)
            NotifyPropertyChanged("TXV_PHASE_CTRL_3")
        End Set
    End Property

    ''' <summary>
    ''' Gain for transmit index 3 shares its device transfer with phase and lookup value 3.
    ''' </summary>
    Public Overridable Property TXV_GAIN_CTRL_3() As UShort
        Get
            If Me.IoInterface.IsOpen Then _
            Me.Read_TXV_SET(3)
            Me.NotifyPropertyRead("TXV_GAIN_CTRL_3")
            Return Me.pvt_TXV_GAIN_CTRL_3
        End Get
        Set(ByVal Value As UShort)
            If Me.READ_MODIFY_WRITE And Me.IoInterface.IsOpen Then _
            Me.Read_TXV_SET(3)
            Me.pvt_TXV_GAIN_CTRL_3 = Value
            If Me.IoInterface.IsOpen Then _
            Me.Write_TXV_SET(3)
            NotifyPropertyChanged("TXV_GAIN_CTRL_3")
        End Set
    End Property

    ''' <summary>
    ''' Transmit lookup value 3. When the interface is closed, it returns the cached value without
    ''' any device access.
    ''' </summary>
    Public Overridable Property TXV_VGA_LUT_VALUE_3() As UShort
        Get
            If Me.IoInterface.IsOpen Then _
            Me.Read_TXV_SET(3)
            Return Me.pvt_TXV_VGA_LUT_VALUE_3
        End Get
        Set(ByVal Value As UShort)
            If Me.READ_MODIFY_WRITE And Me.IoInterface.IsOpen Then _
            Me.Read_TXV_SET(3)
            Me.pvt_TXV_VGA_LUT_VALUE_3 = Value
            If Me.IoInterface.IsOpen Then _
            Me.Write_TXV_SET(3)
            NotifyPropertyChanged("TXV_VGA_LUT_VALUE_3")
        End Set
    End Property

    ''' <summary>
    ''' Transmit index 4 phase. Index 4 is the last transmit index handled by these properties.
    ''' </summary>
    Public Overridable Property TXV_PHASE_CTRL_4() As UShort
        Get
            If Me.IoInterface.IsOpen Then _
            Me.Read_TXV_SET(4)
            Me.NotifyPropertyRead("TXV_PHASE_CTRL_4")
            Return Me.pvt_TXV_PHASE_CTRL_4
        End Get
        Set(ByVal Value As UShort)
            If Me.READ_MODIFY_WRITE And Me.IoInterface.IsOpen Then _
            Me.Read_TXV_SET(4)
            Me.pvt_TXV_PHASE_CTRL_4 = Value
            If Me.IoInterface.IsOpen Then _
            Me.Write_TXV_SET(4)
            NotifyPropertyChanged("TXV_PHASE_CTRL_4")
        End Set
    End Property

    ''' <summary>
    ''' Gain for transmit index 4, kept in step with its siblings by the optional read in the
    ''' setter.
    ''' </summary>
    Public Overridable Property TXV_GAIN_CTRL_4() As UShort
        Get
            If Me.IoInterface.IsOpen Then _
            Me.Read_TXV_SET(4)
            Me.NotifyPropertyRead("TXV_GAIN_CTRL_4")
            Return Me.pvt_TXV_GAIN_CTRL_4
        End Get
        Set(ByVal Value As UShort)
            If Me.READ_MODIFY_WRITE And Me.IoInterface.IsOpen Then _
            Me.Read_TXV_SET(4)
            Me.pvt_TXV_GAIN_CTRL_4 = Value
            If Me.IoInterface.IsOpen Then _
            Me.Write_TXV_SET(4)
            NotifyPropertyChanged("TXV_GAIN_CTRL_4")
        End Set
    End Property

    ''' <summary>
    ''' Transmit lookup value 4. This is the last amplitude-control property. Its setter writes the
    ''' whole index-4 transmit group when the interface is open.
    ''' </summary>
    Public Overridable Property TXV_VGA_LUT_VALUE_4() As UShort
        Get
            If Me.IoInterface.IsOpen Then _
            Me.Read_TXV_SET(4)
            Return Me.pvt_TXV_VGA_LUT_VALUE_4
        End Get
        Set(ByVal Value As UShort)
            If Me.READ_MODIFY_WRITE And Me.IoInterface.IsOpen Then _
            Me.Read_TXV_SET(4)
            Me.pvt_TXV_VGA_LUT_VALUE_4 = Value
            If Me.IoInterface.IsOpen Then _
            Me.Write_TXV_SET(4)
            NotifyPropertyChanged("TXV_VGA_LUT_VALUE_4")
        End Set
    End Property

#End Region

#Region "Rx/Tx Bias Registers"
    ''' <summary>
    ''' The bias properties use Read_RXV_BIAS and Write_RXV_BIAS with index 1 to 4. Three properties
    ''' per index share one transfer, and the RSV-prefixed field is refreshed and written back in
    ''' the same way as the others.
    ''' </summary>
    Public Overridable Property RSV_RXV_BIAS_1() As UShort
        Get
            If Me.IoInterface.IsOpen Then _
            Me.Read_RXV_BIAS(1)
            Me.NotifyPropertyRead("RSV_RXV_BIAS_1")
            Return Me.pvt_RSV_RXV_BIAS_1
        End Get
        Set(ByVal Value As UShort)
            ' Setting any bias field for index 1 reloads the index-1 bias group first when
            ' READ_MODIFY_WRITE is on. This keeps the gain-mode and channel-bias values for that
            ' index from being replaced by cached copies.
            If Me.READ_MODIFY_WRITE And Me.IoInterface.IsOpen Then _
            Me.Read_RXV_BIAS(1)
            Me.pvt_RSV_RXV_BIAS_1 = Value
            If Me.IoInterface.IsOpen Then _
            Me.Write_RXV_BIAS(1)
            NotifyPropertyChanged("RSV_RXV_BIAS_1")
        End Set
    End Property

    ''' <summary>
    ''' Gain mode for receive index 1 shares Read_RXV_BIAS(1)/Write_RXV_BIAS(1) with the other two
    ''' bias fields of that index.
    ''' </summary>
    Public Overridable Property RXV_GAIN_MODE_1() As UShort
        Get
            If Me.IoInterface.IsOpen Then _
            Me.Read_RXV_BIAS(1)
            Me.NotifyPropertyRead("RXV_GAIN_MODE_1")
            Return Me.pvt_RXV_GAIN_MODE_1
        End Get
        Set(ByVal Value As UShort)
            If Me.READ_MODIFY_WRITE And Me.IoInterface.IsOpen Then _
            Me.Read_RXV_BIAS(1)
            Me.pvt_RXV_GAIN_MODE_1 = Value
            If Me.IoInterface.IsOpen Then _
            Me.Write_RXV_BIAS(1)
            NotifyPropertyChanged("RXV_GAIN_MODE_1")
        End Set
    End Property

    ''' <summary>
    ''' Channel bias for receive index 1 is refreshed on every get while open, and a read
    ''' notification is raised afterwards.
    ''' </summary>
    Public Overridable Property RXV_CH_BIAS_1() As UShort
        Get
            If Me.IoInterface.IsOpen Then _
            Me.Read_RXV_BIAS(1)
            Me.NotifyPropertyRead("RXV_CH_BIAS_1")
            Return Me.pvt_RXV_CH_BIAS_1
        End Get
        Set(ByVal Value As UShort)
            If Me.READ_MODIFY_WRITE And Me.IoInterface.IsOpen Then _
            Me.Read_RXV_BIAS(1)
            Me.pvt_RXV_CH_BIAS_1 = Value
            If Me.IoInterface.IsOpen Then _
            Me.Write_RXV_BIAS(1)
            NotifyPropertyChanged("RXV_CH_BIAS_1")
        End Set
    End Property

    ''' <summary>
    ''' Receive index 2 bias group. Each of its three getters performs a separate Read_RXV_BIAS(2).
    ''' </summary>
    Public Overridable Property RSV_RXV_BIAS_2() As UShort
        Get
            If Me.IoInterface.IsOpen Then _
            Me.Read_RXV_BIAS(2)
            Me.NotifyPropertyRead("RSV_RXV_BIAS_2")
            Return Me.pvt_RSV_RXV_BIAS_2
        End Get
        Set(ByVal Value As UShort)
            If Me.READ_MODIFY_WRITE And Me.IoInterface.IsOpen Then _
            Me.Read_RXV_BIAS(2)
            Me.pvt_RSV_RXV_BIAS_2 = Value
            If Me.IoInterface.IsOpen Then _
            Me.Write_RXV_BIAS(2)
            NotifyPropertyChanged("RSV_RXV_BIAS_2")
        End Set
    End Property

    ''' <summary>
    ''' Gain mode for receive index 2. Its setter writes through Write_RXV_BIAS(2) only while the
    ''' interface is open.
    ''' </summary>
    Public Overridable Property RXV_GAIN_MODE_2() As UShort
        Get
            If Me.IoInterface.IsOpen Then _
            Me.Read_RXV_BIAS(2)
            Me.NotifyPropertyRead("RXV_GAIN_MODE_2")
            Return Me.pvt_RXV_GAIN_MODE_2
        End Get
        Set(ByVal Value As UShort)
            If Me.READ_MODIFY_WRITE And Me.IoInterface.IsOpen Then _
            Me.Read_RXV_BIAS(2)
            Me.pvt_RXV_GAIN_MODE_2 = Value
            If Me.IoInterface.IsOpen Then _
            Me.Write_RXV_BIAS(2)
            NotifyPropertyChanged("RXV_GAIN_MODE_2")
        End Set
    End Property

    ''' <summary>
    ''' Channel bias for receive index 2, kept in step with the RSV and gain-mode fields by the
    ''' optional read before the write.
    ''' </summary>
    Public Overridable Property RXV_CH_BIAS_2() As UShort
        Get
            If Me.IoInterface.IsOpen Then _
            Me.Read_RXV_BIAS(2)
            Me.NotifyPropertyRead("RXV_CH_BIAS_2")
            Return Me.pvt_RXV_CH_BIAS_2
        End Get
        Set(ByVal Value As UShort)
            If Me.READ_MODIFY_WRITE And Me.IoInterface.IsOpen Then _
            Me.Read_RXV_BIAS(2)
            Me.pvt_RXV_CH_BIAS_2 = Value
            If Me.IoInterface.IsOpen Then _
            Me.Write_RXV_BIAS(2)
            NotifyPropertyChanged("RXV_CH_BIAS_2")
        End Set
    End Property

    ''' <summary>
    ''' Receive index 3 bias group, with the same read, store, write, notify order.
    ''' </summary>
    Public Overridable Property RSV_RXV_BIAS_3() As UShort
        Get
            If Me.IoInterface.IsOpen Then _
            Me.Read_RXV_BIAS(3)
            Me.NotifyPropertyRead("RSV_RXV_BIAS_3")
            Return Me.pvt_RSV_RXV_BIAS_3
        End Get
        Set(ByVal Value As UShort)
            If Me.READ_MODIFY_WRITE And Me.IoInterface.IsOpen Then _
            Me.Read_RXV_BIAS(3)
            Me.pvt_RSV_RXV_BIAS_3 = Value
            If Me.IoInterface.IsOpen Then _
            Me.Write_RXV_BIAS(3)
            NotifyPropertyChanged("RSV_RXV_BIAS_3")
        End Set
    End Property

    ''' <summary>
    ''' Gain mode for receive index 3. The notification is raised after the write attempt, whether
    ''' or not the interface is open.
    ''' </summary>
    Public Overridable Property RXV_GAIN_MODE_3() As UShort
        Get
            If Me.IoInterface.IsOpen Then _
            Me.Read_RXV_BIAS(3)
            Me.NotifyPropertyRead("RXV_GAIN_MODE_3")
            Return Me.pvt_RXV_GAIN_MODE_3
        End Get
        Set(ByVal Value As UShort)
            If Me.READ_MODIFY_WRITE And Me.IoInterface.IsOpen Then _
            Me.Read_RXV_BIAS(3)
            Me.pvt_RXV_GAIN_MODE_3 = Value
            If Me.IoInterface.IsOpen Then _
            Me.Write_RXV_BIAS(3)
            NotifyPropertyChanged("RXV_GAIN_MODE_3")
        End Set
    End Property

    ''' <summary>
    ''' Channel bias for receive index 3, sharing one device transfer with its two siblings.
    ''' </summary>
    Public Overridable Property RXV_CH_BIAS_3() As UShort
        Get
            If Me.IoInterface.IsOpen Then _
            Me.Read_RXV_BIAS(3)
            Me.NotifyPropertyRead("RXV_CH_BIAS_3")
            Return Me.pvt_RXV_CH_BIAS_3
        End Get
        Set(ByVal Value As UShort)
            If Me.READ_MODIFY_WRITE And Me.IoInterface.IsOpen Then _
            Me.Read_RXV_BIAS(3)
            Me.pvt_RXV_CH_BIAS_3 = Value
            If Me.IoInterface.IsOpen Then _
            Me.Write_RXV_BIAS(3)
            NotifyPropertyChanged("RXV_CH_BIAS_3")
        End Set
    End Property

    ''' <summary>
    ''' Receive index 4 bias group. This is the last receive bias index handled here.
    ''' </summary>
    Public Overridable Property RSV_RXV_BIAS_4() As UShort
        Get
            If Me.IoInterface.IsOpen Then _
            Me.Read_RXV_BIAS(4)
            Me.NotifyPropertyRead("RSV_RXV_BIAS_4")
            Return Me.pvt_RSV_RXV_BIAS_4
        End Get
        Set(ByVal Value As UShort)
            If Me.READ_MODIFY_WRITE And Me.IoInterface.IsOpen Then _
            Me.Read_RXV_BIAS(4)
            Me.pvt_RSV_RXV_BIAS_4 = Value
            If Me.IoInterface.IsOpen Then _
            Me.Write_RXV_BIAS(4)
            NotifyPropertyChanged("RSV_RXV_BIAS_4")
        End Set
    End Property

    ''' <summary>
    ''' Gain mode for receive index 4, refreshed through Read_RXV_BIAS(4) before the return.
    ''' </summary>
    Public Overridable Property RXV_GAIN_MODE_4() As UShort
        Get
            If Me.IoInterface.IsOpen Then _
            Me.Read_RXV_BIAS(4)
            Me.NotifyPropertyRead("RXV_GAIN_MODE_4")
            Return Me.pvt_RXV_GAIN_MODE_4
        End Get
        Set(ByVal Value As UShort)
            If Me.READ_MODIFY_WRITE And Me.IoInterface.IsOpen Then _
            Me.Read_RXV_BIAS(4)
            Me.pvt_RXV_GAIN_MODE_4 = Value
            If Me.IoInterface.IsOpen Then _
            Me.Write_RXV_BIAS(4)
            NotifyPropertyChanged("RXV_GAIN_MODE_4")
        End Set
    End Property

    ''' <summary>
    ''' Channel bias for receive index 4. With the interface closed, setting it changes only the
    ''' cache and raises the notification.
    ''' </summary>
    Public Overridable Property RXV_CH_BIAS_4() As UShort
        Get
            If Me.IoInterface.IsOpen Then _
            Me.Read_RXV_BIAS(4)
            Me.NotifyPropertyRead("RXV_CH_BIAS_4")
            Return Me.pvt_RXV_CH_BIAS_4
        End Get
        Set(ByVal Value As UShort)
            If Me.READ_MODIFY_WRITE And Me.IoInterface.IsOpen Then _
            Me.Read_RXV_BIAS(4)
            Me.pvt_RXV_CH_BIAS_4 = Value
            If Me.IoInterface.IsOpen Then _
            Me.Write_RXV_BIAS(4)
            NotifyPropertyChanged("RXV_CH_BIAS_4")
        End Set
    End Property

    ''' <summary>
    ''' Transmit bias values use Read_TXV_BIAS and Write_TXV_BIAS, separate from the receive bias
    ''' routines.
    ''' </summary>
    Public Overridable Property RSV_TXV_BIAS_1() As UShort
        Get
            If Me.IoInterface.IsOpen Then _
            Me.Read_TXV_BIAS(1)
            Me.NotifyPropertyRead("RSV_TXV_BIAS_1")
            Return Me.pvt_RSV_TXV_BIAS_1
        End Get
        Set(ByVal Value As UShort)
            If Me.READ_MODIFY_WRITE And Me.IoInterface.IsOpen Then _
            Me.Read_TXV_BIAS(1)
            Me.pvt_RSV_TXV_BIAS_1 = Value
            If Me.IoInterface.IsOpen Then _
            Me.Write_TXV_BIAS(1)
            NotifyPropertyChanged("RSV_TXV_BIAS_1")
        End Set
    End Property

    ''' <summary>
    ''' Gain mode for transmit index 1 shares its bias transfer with the RSV and channel-bias fields
    ''' of index 1.
    ''' </summary>
    Public Overridable Property TXV_GAIN_MODE_1() As UShort
        Get
            If Me.IoInterface.IsOpen Then _
            Me.Read_TXV_BIAS(1)
            Me.NotifyPropertyRead("TXV_GAIN_MODE_1")
            Return Me.pvt_TXV_GAIN_MODE_1
        End Get
        Set(ByVal Value As UShort)
            If Me.READ_MODIFY_WRITE And Me.IoInterface.IsOpen Then _
            Me.Read_TXV_BIAS(1)
            Me.pvt_TXV_GAIN_MODE_1 = Value
            If Me.IoInterface.IsOpen Then _
            Me.Write_TXV_BIAS(1)
            NotifyPropertyChanged("TXV_GAIN_MODE_1")
        End Set
    End Property

    ''' <summary>
    ''' Channel bias for transmit index 1. Its setter's optional read keeps the other index-1
    ''' transmit bias fields current before the write.
    ''' </summary>
    Public Overridable Property TXV_CH_BIAS_1() As UShort
        Get
            If Me.IoInterface.IsOpen Then _
            Me.Read_TXV_BIAS(1)
            Me.NotifyPropertyRead("TXV_CH_BIAS_1")
            Return Me.pvt_TXV_CH_BIAS_1
        End Get
        Set(ByVal Value As UShort)
            If Me.READ_MODIFY_WRITE And Me.IoInterface.IsOpen Then _
            Me.Read_TXV_BIAS(1)
            Me.pvt_TXV_CH_BIAS_1 = Value
            If Me.IoInterface.IsOpen Then _
            Me.Write_TXV_BIAS(1)
            NotifyPropertyChanged("TXV_CH_BIAS_1")
        End Set
    End Property

    ''' <summary>
    ''' Transmit index 2 RSV bias follows the same cache-then-device pattern, through
    ''' Read_TXV_BIAS(2) and Write_TXV_BIAS(2).
    ''' </summary>
    Public Overridable Property RSV_TXV_BIAS_2() As UShort
        Get
            If Me.IoInterface.IsOpen Then _
            Me.Read_TXV_BIAS(2)
            Me.NotifyPropertyRead("RSV_TXV_BIAS_2")
            Return Me.pvt_RSV_TXV_BIAS_2
        End Get
        Set(ByVal Value As UShort)
            If Me.READ_MODIFY_WRITE And Me.IoInterface.IsOpen Then _
            Me.Read_TXV_BIAS(2)
            Me.pvt_RSV_TXV_BIAS_2 = Value
            If Me.IoInterface.IsOpen Then _
            Me.Write_TXV_BIAS(2)
            NotifyPropertyChanged("RSV_TXV_BIAS_2")
        End Set
    End Property

#End Region

#End Region
End Class
