' Exposes the F5xx8 bias and ADC register fields as properties. Each property keeps a private
' cached copy of its field and syncs it with the hardware through IoInterface. Fields come in
' groups that share one register index: each receive or transmit bias index holds a reserved part,
' a gain mode and a channel bias. ADC indexes hold a reserved part, a done flag and, through index
' 16, a value. Every getter first calls the group's Read_ method when the interface is open,
' raises NotifyPropertyRead, then returns the cached field. Setters store the cached field, push
' the group with the matching Write_ method and raise NotifyPropertyChanged.
Imports System.ComponentModel

Partial Public Class F5xx8
    Implements INotifyPropertyChanged

#Region "Bias Registers"

    ''' <summary>
    ''' Reserved field of receive bias index 3. It shares Read_RXH_BIAS(3) and Write_RXH_BIAS(3)
    ''' with RXH_GAIN_MODE_3 and RXH_CH_BIAS_3. Write_RXH_BIAS is given only the index, not the
    ''' field or the value, so what it sends must come from the group's cached state.
    ''' </summary>
    Public Overridable Property RSV_RXH_BIAS_3 As UShort
        Get
            ' When the interface is closed, no read happens and the getter returns whatever was
            ' last cached. That may be a value set while closed that was never sent.
            If IoInterface.IsOpen Then Read_RXH_BIAS(3)
            ' Raised on every get, open or closed, and before the return, so a listener sees each
            ' access even when no hardware read took place.
            NotifyPropertyRead("RSV_RXH_BIAS_3")
            ' The getter itself copies nothing from the device. The result reflects the hardware
            ' only as far as Read_RXH_BIAS(3) has refreshed this cached field.
            Return pvt_RSV_RXH_BIAS_3
        End Get
        Set(value As UShort)
            ' VB's And, unlike AndAlso, evaluates both operands, so IoInterface.IsOpen is queried
            ' even when READ_MODIFY_WRITE is off. The read comes before the assignment so that
            ' anything it reloads into the group's cached fields cannot overwrite the incoming
            ' value.
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then Read_RXH_BIAS(3)
            ' The old value is not compared, so setting the same number again still writes to the
            ' device and raises a change notification.
            pvt_RSV_RXH_BIAS_3 = value
            ' When the interface is closed, only the write is skipped and the cache keeps the new
            ' value. Nothing in this setter queues that value to be sent later.
            If IoInterface.IsOpen Then Write_RXH_BIAS(3)
            ' Notification follows the write. A handler that reads the property back therefore
            ' triggers a fresh Read_RXH_BIAS(3) of the value just written.
            NotifyPropertyChanged("RSV_RXH_BIAS_3")
        End Set
    End Property
    ''' <summary>
    ''' Example: with READ_MODIFY_WRITE on and the interface open, setting this to 2 runs
    ''' Read_RXH_BIAS(3), stores 2, runs Write_RXH_BIAS(3) and raises the change. With the interface
    ''' closed, it only stores 2 and raises the change. No range check is made on the UShort here.
    ''' </summary>
    Public Overridable Property RXH_GAIN_MODE_3 As UShort
        Get
            If IoInterface.IsOpen Then Read_RXH_BIAS(3)
            NotifyPropertyRead("RXH_GAIN_MODE_3")
            Return pvt_RXH_GAIN_MODE_3
        End Get
        Set(value As UShort)
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then Read_RXH_BIAS(3)
            pvt_RXH_GAIN_MODE_3 = value
            If IoInterface.IsOpen Then Write_RXH_BIAS(3)
            NotifyPropertyChanged("RXH_GAIN_MODE_3")
        End Set
    End Property
    ''' <summary>
    ''' Channel bias for receive index 3. With the interface open, reading the reserved field, the
    ''' gain mode and this property in turn costs three separate Read_RXH_BIAS(3) calls, one per
    ''' getter.
    ''' </summary>
    Public Overridable Property RXH_CH_BIAS_3 As UShort
        Get
            If IoInterface.IsOpen Then Read_RXH_BIAS(3)
            NotifyPropertyRead("RXH_CH_BIAS_3")
            Return pvt_RXH_CH_BIAS_3
        End Get
        Set(value As UShort)
            ' With READ_MODIFY_WRITE off, Write_RXH_BIAS(3) goes out with the reserved and gain
            ' mode fields exactly as cached. Those may differ from the device if they were not
            ' read since it changed.
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then Read_RXH_BIAS(3)
            pvt_RXH_CH_BIAS_3 = value
            If IoInterface.IsOpen Then Write_RXH_BIAS(3)
            NotifyPropertyChanged("RXH_CH_BIAS_3")
        End Set
    End Property
    ''' <summary>
    ''' Receive bias index 4 repeats the pattern of index 3. The literal 4 passed to Read_RXH_BIAS
    ''' and Write_RXH_BIAS must match the property suffix; otherwise the getter would refresh one
    ''' group and return another group's cached field.
    ''' </summary>
    Public Overridable Property RSV_RXH_BIAS_4 As UShort
        Get
            If IoInterface.IsOpen Then Read_RXH_BIAS(4)
            NotifyPropertyRead("RSV_RXH_BIAS_4")
            Return pvt_RSV_RXH_BIAS_4
        End Get
        Set(value As UShort)
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then Read_RXH_BIAS(4)
            pvt_RSV_RXH_BIAS_4 = value
            If IoInterface.IsOpen Then Write_RXH_BIAS(4)
            NotifyPropertyChanged("RSV_RXH_BIAS_4")
        End Set
    End Property
    ''' <summary>
    ''' Gain mode for receive index 4. Its getter, setter and both siblings all route through index
    ''' 4, so changing it rewrites the whole index-4 group from the cache.
    ''' </summary>
    Public Overridable Property RXH_GAIN_MODE_4 As UShort
        Get
            If IoInterface.IsOpen Then Read_RXH_BIAS(4)
            NotifyPropertyRead("RXH_GAIN_MODE_4")
            Return pvt_RXH_GAIN_MODE_4
        End Get
        Set(value As UShort)
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then Read_RXH_BIAS(4)
            pvt_RXH_GAIN_MODE_4 = value
            If IoInterface.IsOpen Then Write_RXH_BIAS(4)
            NotifyPropertyChanged("RXH_GAIN_MODE_4")
        End Set
    End Property
    ''' <summary>
    ''' Channel bias for receive index 4. As with every setter here, the notification name passed is
    ''' the property's own name, which bound listeners match against.
    ''' </summary>
    Public Overridable Property RXH_CH_BIAS_4 As UShort
        Get
            If IoInterface.IsOpen Then Read_RXH_BIAS(4)
            NotifyPropertyRead("RXH_CH_BIAS_4")
            Return pvt_RXH_CH_BIAS_4
        End Get
        Set(value As UShort)
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then Read_RXH_BIAS(4)
            pvt_RXH_CH_BIAS_4 = value
            If IoInterface.IsOpen Then Write_RXH_BIAS(4)
            NotifyPropertyChanged("RXH_CH_BIAS_4")
        End Set
    End Property
    ''' <summary>
    ''' Transmit bias indexes 1 to 4 mirror the receive groups but go through Read_TXH_BIAS and
    ''' Write_TXH_BIAS. The same reserved, gain mode and channel bias trio repeats for each index.
    ''' </summary>
    Public Overridable Property RSV_TXH_BIAS_1 As UShort
        Get
            If IoInterface.IsOpen Then Read_TXH_BIAS(1)
            NotifyPropertyRead("RSV_TXH_BIAS_1")
            Return pvt_RSV_TXH_BIAS_1
        End Get
        Set(value As UShort)
            ' The read-modify-write step matters most when a group's other fields have never been
            ' read. Without it, Write_TXH_BIAS(1) sends whatever those fields currently hold in
            ' the cache.
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then Read_TXH_BIAS(1)
            pvt_RSV_TXH_BIAS_1 = value
            If IoInterface.IsOpen Then Write_TXH_BIAS(1)
            NotifyPropertyChanged("RSV_TXH_BIAS_1")
        End Set
    End Property
    ''' <summary>
    ''' Gain mode for transmit index 1. Example: set to 3 while closed, the cache holds 3 and the
    ''' event fires. A later get with the interface open calls Read_TXH_BIAS(1) before returning the
    ''' cached field, so the 3 that was never written may no longer be what it returns.
    ''' </summary>
    Public Overridable Property TXH_GAIN_MODE_1 As UShort
        Get
            If IoInterface.IsOpen Then Read_TXH_BIAS(1)
            NotifyPropertyRead("TXH_GAIN_MODE_1")
            Return pvt_TXH_GAIN_MODE_1
        End Get
        Set(value As UShort)
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then Read_TXH_BIAS(1)
            pvt_TXH_GAIN_MODE_1 = value
            If IoInterface.IsOpen Then Write_TXH_BIAS(1)
            NotifyPropertyChanged("TXH_GAIN_MODE_1")
        End Set
    End Property
    ''' <summary>
    ''' Channel bias for transmit index 1. It is the last of the three fields sharing
    ''' Read_TXH_BIAS(1) and Write_TXH_BIAS(1).
    ''' </summary>
    Public Overridable Property TXH_CH_BIAS_1 As UShort
        Get
            If IoInterface.IsOpen Then Read_TXH_BIAS(1)
            NotifyPropertyRead("TXH_CH_BIAS_1")
            Return pvt_TXH_CH_BIAS_1
        End Get
        Set(value As UShort)
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then Read_TXH_BIAS(1)
            pvt_TXH_CH_BIAS_1 = value
            ' The write follows the assignment, so whatever the group write sends already includes
            ' the new channel bias.
            If IoInterface.IsOpen Then Write_TXH_BIAS(1)
            NotifyPropertyChanged("TXH_CH_BIAS_1")
        End Set
    End Property
    ''' <summary>
    ''' Transmit index 2 starts here. Its three properties pass 2 to both Read_TXH_BIAS and
    ''' Write_TXH_BIAS.
    ''' </summary>
    Public Overridable Property RSV_TXH_BIAS_2 As UShort
        Get
            If IoInterface.IsOpen Then Read_TXH_BIAS(2)
            NotifyPropertyRead("RSV_TXH_BIAS_2")
            Return pvt_RSV_TXH_BIAS_2
        End Get
        Set(value As UShort)
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then Read_TXH_BIAS(2)
            pvt_RSV_TXH_BIAS_2 = value
            If IoInterface.IsOpen Then Write_TXH_BIAS(2)
            NotifyPropertyChanged("RSV_TXH_BIAS_2")
        End Set
    End Property
    ''' <summary>
    ''' Gain mode for transmit index 2. The setter does not check the interface state between its
    ''' read and write, so each step tests IsOpen on its own.
    ''' </summary>
    Public Overridable Property TXH_GAIN_MODE_2 As UShort
        Get
            If IoInterface.IsOpen Then Read_TXH_BIAS(2)
            NotifyPropertyRead("TXH_GAIN_MODE_2")
            Return pvt_TXH_GAIN_MODE_2
        End Get
        Set(value As UShort)
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then Read_TXH_BIAS(2)
            pvt_TXH_GAIN_MODE_2 = value
            If IoInterface.IsOpen Then Write_TXH_BIAS(2)
            NotifyPropertyChanged("TXH_GAIN_MODE_2")
        End Set
    End Property
    ''' <summary>
    ''' Channel bias for transmit index 2. Getting it just after setting it, with the interface
    ''' open, reads the group back rather than returning the cached value directly.
    ''' </summary>
    Public Overridable Property TXH_CH_BIAS_2 As UShort
        Get
            If IoInterface.IsOpen Then Read_TXH_BIAS(2)
            NotifyPropertyRead("TXH_CH_BIAS_2")
            Return pvt_TXH_CH_BIAS_2
        End Get
        Set(value As UShort)
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then Read_TXH_BIAS(2)
            pvt_TXH_CH_BIAS_2 = value
            If IoInterface.IsOpen Then Write_TXH_BIAS(2)
            NotifyPropertyChanged("TXH_CH_BIAS_2")
        End Set
    End Property
    ''' <summary>
    ''' Transmit index 3 group. Its reserved field is still readable and writable like the others,
    ''' and setting it also rewrites the gain mode and channel bias of index 3.
    ''' </summary>
    Public Overridable Property RSV_TXH_BIAS_3 As UShort
        Get
            If IoInterface.IsOpen Then Read_TXH_BIAS(3)
            NotifyPropertyRead("RSV_TXH_BIAS_3")
            Return pvt_RSV_TXH_BIAS_3
        End Get
        Set(value As UShort)
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then Read_TXH_BIAS(3)
            pvt_RSV_TXH_BIAS_3 = value
            If IoInterface.IsOpen Then Write_TXH_BIAS(3)
            NotifyPropertyChanged("RSV_TXH_BIAS_3")
        End Set
    End Property
    ''' <summary>
    ''' Gain mode for transmit index 3. Because the property is Overridable, a derived class can
    ''' replace this read, write and notify sequence for a single field.
    ''' </summary>
    Public Overridable Property TXH_GAIN_MODE_3 As UShort
        Get
            If IoInterface.IsOpen Then Read_TXH_BIAS(3)
            NotifyPropertyRead("TXH_GAIN_MODE_3")
            Return pvt_TXH_GAIN_MODE_3
        End Get
        Set(value As UShort)
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then Read_TXH_BIAS(3)
            pvt_TXH_GAIN_MODE_3 = value
            If IoInterface.IsOpen Then Write_TXH_BIAS(3)
            NotifyPropertyChanged("TXH_GAIN_MODE_3")
        End Set
    End Property
    Public Overridable Property TXH_CH_BIAS_3 As UShort
        Get
            If IoInterface.IsOpen Then Read_TXH_BIAS(3)
            NotifyPropertyRead("TXH_CH_BIAS_3")
            Return pvt_TXH_CH_BIAS_3
        End Get
        Set(value As UShort)
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then Read_TXH_BIAS(3)
            pvt_TXH_CH_BIAS_3 = value
            If IoInterface.IsOpen Then Write_TXH_BIAS(3)
            NotifyPropertyChanged("TXH_CH_BIAS_3")
        End Set
    End Property
    ''' <summary>
    ''' Transmit index 4 group, the last bias group here. It follows the same order in every
    ''' accessor: refresh when open, touch the cache, write when open, notify.
    ''' </summary>
    Public Overridable Property RSV_TXH_BIAS_4 As UShort
        Get
            If IoInterface.IsOpen Then Read_TXH_BIAS(4)
            NotifyPropertyRead("RSV_TXH_BIAS_4")
            Return pvt_RSV_TXH_BIAS_4
        End Get
        Set(value As UShort)
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then Read_TXH_BIAS(4)
            pvt_RSV_TXH_BIAS_4 = value
            If IoInterface.IsOpen Then Write_TXH_BIAS(4)
            NotifyPropertyChanged("RSV_TXH_BIAS_4")
        End Set
    End Property
    ''' <summary>
    ''' Gain mode for transmit index 4. Setting it raises NotifyPropertyChanged even when the
    ''' interface is closed and nothing reached the device.
    ''' </summary>
    Public Overridable Property TXH_GAIN_MODE_4 As UShort
        Get
            If IoInterface.IsOpen Then Read_TXH_BIAS(4)
            NotifyPropertyRead("TXH_GAIN_MODE_4")
            Return pvt_TXH_GAIN_MODE_4
        End Get
        Set(value As UShort)
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then Read_TXH_BIAS(4)
            pvt_TXH_GAIN_MODE_4 = value
            If IoInterface.IsOpen Then Write_TXH_BIAS(4)
            NotifyPropertyChanged("TXH_GAIN_MODE_4")
        End Set
    End Property
    ''' <summary>
    ''' Channel bias for transmit index 4. As with all bias setters, a failure inside
    ''' Write_TXH_BIAS(4) would come after the cache already holds the new value and before the
    ''' notification is raised.
    ''' </summary>
    Public Overridable Property TXH_CH_BIAS_4 As UShort
        Get
            If IoInterface.IsOpen Then Read_TXH_BIAS(4)
            NotifyPropertyRead("TXH_CH_BIAS_4")
            Return pvt_TXH_CH_BIAS_4
        End Get
        Set(value As UShort)
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then Read_TXH_BIAS(4)
            pvt_TXH_CH_BIAS_4 = value
            If IoInterface.IsOpen Then Write_TXH_BIAS(4)
            NotifyPropertyChanged("TXH_CH_BIAS_4")
        End Set
    End Property

#End Region

#Region "ADC Value Registers"

    ''' <summary>
    ''' The ADC properties are read-only, so these fields change only through Read_DATA_ADC. While
    ''' the interface is closed, each getter returns the last cached reading.
    ''' </summary>
    Public Overridable ReadOnly Property RSV_DATA_ADC_1 As UShort
        Get
            ' Each ADC getter issues its own Read_DATA_ADC call. Reading ADC_DONE_n and then
            ' ADC_VALUE_n therefore uses two separate reads of index n, and the value may come
            ' from a later read than the done flag that was checked.
            If IoInterface.IsOpen Then Read_DATA_ADC(1)
            NotifyPropertyRead("RSV_DATA_ADC_1")
            Return pvt_RSV_DATA_ADC_1
        End Get
    End Property
    ''' <summary>
    ''' Callers may poll this flag. With the interface open, every access repeats Read_DATA_ADC(1);
    ''' with it closed, a polling loop sees the same cached value on each pass.
    ''' </summary>
    Public Overridable ReadOnly Property ADC_DONE_1 As UShort
        Get
            If IoInterface.IsOpen Then Read_DATA_ADC(1)
            NotifyPropertyRead("ADC_DONE_1")
            Return pvt_ADC_DONE_1
        End Get
    End Property
    ''' <summary>
    ''' Returned as the raw cached UShort, with no scaling or masking in this property.
    ''' </summary>
    Public Overridable ReadOnly Property ADC_VALUE_1 As UShort
        Get
            If IoInterface.IsOpen Then Read_DATA_ADC(1)
            NotifyPropertyRead("ADC_VALUE_1")
            Return pvt_ADC_VALUE_1
        End Get
    End Property
    ''' <summary>
    ''' ADC index 2 begins the same trio as index 1: reserved, done flag and value, all refreshed by
    ''' Read_DATA_ADC(2).
    ''' </summary>
    Public Overridable ReadOnly Property RSV_DATA_ADC_2 As UShort
        Get
            If IoInterface.IsOpen Then Read_DATA_ADC(2)
            NotifyPropertyRead("RSV_DATA_ADC_2")
            Return pvt_RSV_DATA_ADC_2
        End Get
    End Property
    Public Overridable ReadOnly Property ADC_DONE_2 As UShort
        Get
            If IoInterface.IsOpen Then Read_DATA_ADC(2)
            NotifyPropertyRead("ADC_DONE_2")
            Return pvt_ADC_DONE_2
        End Get
    End Property
    Public Overridable ReadOnly Property ADC_VALUE_2 As UShort
        Get
            If IoInterface.IsOpen Then Read_DATA_ADC(2)
            NotifyPropertyRead("ADC_VALUE_2")
            Return pvt_ADC_VALUE_2
        End Get
    End Property
    ''' <summary>
    ''' ADC index 3. The index literal in each getter must match the property suffix, or the read
    ''' would refresh a different index than the cached field returned.
    ''' </summary>
    Public Overridable ReadOnly Property RSV_DATA_ADC_3 As UShort
        Get
            If IoInterface.IsOpen Then Read_DATA_ADC(3)
            NotifyPropertyRead("RSV_DATA_ADC_3")
            Return pvt_RSV_DATA_ADC_3
        End Get
    End Property
    Public Overridable ReadOnly Property ADC_DONE_3 As UShort
        Get
            If IoInterface.IsOpen Then Read_DATA_ADC(3)
            NotifyPropertyRead("ADC_DONE_3")
            Return pvt_ADC_DONE_3
        End Get
    End Property
    Public Overridable ReadOnly Property ADC_VALUE_3 As UShort
        Get
            If IoInterface.IsOpen Then Read_DATA_ADC(3)
            NotifyPropertyRead("ADC_VALUE_3")
            Return pvt_ADC_VALUE_3
        End Get
    End Property
    Public Overridable ReadOnly Property RSV_DATA_ADC_4 As UShort
        Get
            If IoInterface.IsOpen Then Read_DATA_ADC(4)
            NotifyPropertyRead("RSV_DATA_ADC_4")
            Return pvt_RSV_DATA_ADC_4
        End Get
    End Property
    Public Overridable ReadOnly Property ADC_DONE_4 As UShort
        Get
            If IoInterface.IsOpen Then Read_DATA_ADC(4)
            NotifyPropertyRead("ADC_DONE_4")
            Return pvt_ADC_DONE_4
        End Get
    End Property
    Public Overridable ReadOnly Property ADC_VALUE_4 As UShort
        Get
            If IoInterface.IsOpen Then Read_DATA_ADC(4)
            NotifyPropertyRead("ADC_VALUE_4")
            Return pvt_ADC_VALUE_4
        End Get
    End Property
    ''' <summary>
    ''' ADC index 5. Like every ADC getter, this one raises NotifyPropertyRead but never
    ''' NotifyPropertyChanged, since nothing here assigns the field.
    ''' </summary>
    Public Overridable ReadOnly Property RSV_DATA_ADC_5 As UShort
        Get
            If IoInterface.IsOpen Then Read_DATA_ADC(5)
            NotifyPropertyRead("RSV_DATA_ADC_5")
            Return pvt_RSV_DATA_ADC_5
        End Get
    End Property
    Public Overridable ReadOnly Property ADC_DONE_5 As UShort
        Get
            If IoInterface.IsOpen Then Read_DATA_ADC(5)
            NotifyPropertyRead("ADC_DONE_5")
            Return pvt_ADC_DONE_5
        End Get
    End Property
    Public Overridable ReadOnly Property ADC_VALUE_5 As UShort
        Get
            If IoInterface.IsOpen Then Read_DATA_ADC(5)
            NotifyPropertyRead("ADC_VALUE_5")
            Return pvt_ADC_VALUE_5
        End Get
    End Property
    Public Overridable ReadOnly Property RSV_DATA_ADC_6 As UShort
        Get
            If IoInterface.IsOpen Then Read_DATA_ADC(6)
            NotifyPropertyRead("RSV_DATA_ADC_6")
            Return pvt_RSV_DATA_ADC_6
        End Get
    End Property
    Public Overridable ReadOnly Property ADC_DONE_6 As UShort
        Get
            If IoInterface.IsOpen Then Read_DATA_ADC(6)
            NotifyPropertyRead("ADC_DONE_6")
            Return pvt_ADC_DONE_6
        End Get
    End Property
    Public Overridable ReadOnly Property ADC_VALUE_6 As UShort
        Get
            If IoInterface.IsOpen Then Read_DATA_ADC(6)
            NotifyPropertyRead("ADC_VALUE_6")
            Return pvt_ADC_VALUE_6
        End Get
    End Property
    Public Overridable ReadOnly Property RSV_DATA_ADC_7 As UShort
        Get
            If IoInterface.IsOpen Then Read_DATA_ADC(7)
            NotifyPropertyRead("RSV_DATA_ADC_7")
            Return pvt_RSV_DATA_ADC_7
        End Get
    End Property
    Public Overridable ReadOnly Property ADC_DONE_7 As UShort
        Get
            If IoInterface.IsOpen Then Read_DATA_ADC(7)
            NotifyPropertyRead("ADC_DONE_7")
            Return pvt_ADC_DONE_7
        End Get
    End Property
    Public Overridable ReadOnly Property ADC_VALUE_7 As UShort
        Get
            If IoInterface.IsOpen Then Read_DATA_ADC(7)
            NotifyPropertyRead("ADC_VALUE_7")
            Return pvt_ADC_VALUE_7
        End Get
    End Property
    ''' <summary>
    ''' ADC index 8. Reading all three of its properties in sequence costs three Read_DATA_ADC(8)
    ''' calls when the interface is open.
    ''' </summary>
    Public Overridable ReadOnly Property RSV_DATA_ADC_8 As UShort
        Get
            If IoInterface.IsOpen Then Read_DATA_ADC(8)
            NotifyPropertyRead("RSV_DATA_ADC_8")
            Return pvt_RSV_DATA_ADC_8
        End Get
    End Property
    Public Overridable ReadOnly Property ADC_DONE_8 As UShort
        Get
            If IoInterface.IsOpen Then Read_DATA_ADC(8)
            NotifyPropertyRead("ADC_DONE_8")
            Return pvt_ADC_DONE_8
        End Get
    End Property
    Public Overridable ReadOnly Property ADC_VALUE_8 As UShort
        Get
            If IoInterface.IsOpen Then Read_DATA_ADC(8)
            NotifyPropertyRead("ADC_VALUE_8")
            Return pvt_ADC_VALUE_8
        End Get
    End Property
    Public Overridable ReadOnly Property RSV_DATA_ADC_9 As UShort
        Get
            If IoInterface.IsOpen Then Read_DATA_ADC(9)
            NotifyPropertyRead("RSV_DATA_ADC_9")
            Return pvt_RSV_DATA_ADC_9
        End Get
    End Property
    Public Overridable ReadOnly Property ADC_DONE_9 As UShort
        Get
            If IoInterface.IsOpen Then Read_DATA_ADC(9)
            NotifyPropertyRead("ADC_DONE_9")
            Return pvt_ADC_DONE_9
        End Get
    End Property
    Public Overridable ReadOnly Property ADC_VALUE_9 As UShort
        Get
            If IoInterface.IsOpen Then Read_DATA_ADC(9)
            NotifyPropertyRead("ADC_VALUE_9")
            Return pvt_ADC_VALUE_9
        End Get
    End Property
    ''' <summary>
    ''' ADC index 10. Its properties follow the same pattern as the lower indexes, with 10 passed to
    ''' Read_DATA_ADC.
    ''' </summary>
    Public Overridable ReadOnly Property RSV_DATA_ADC_10 As UShort
        Get
            If IoInterface.IsOpen Then Read_DATA_ADC(10)
            NotifyPropertyRead("RSV_DATA_ADC_10")
            Return pvt_RSV_DATA_ADC_10
        End Get
    End Property
    Public Overridable ReadOnly Property ADC_DONE_10 As UShort
        Get
            If IoInterface.IsOpen Then Read_DATA_ADC(10)
            NotifyPropertyRead("ADC_DONE_10")
            Return pvt_ADC_DONE_10
        End Get
    End Property
    Public Overridable ReadOnly Property ADC_VALUE_10 As UShort
        Get
            If IoInterface.IsOpen Then Read_DATA_ADC(10)
            NotifyPropertyRead("ADC_VALUE_10")
            Return pvt_ADC_VALUE_10
        End Get
    End Property
    Public Overridable ReadOnly Property RSV_DATA_ADC_11 As UShort
        Get
            If IoInterface.IsOpen Then Read_DATA_ADC(11)
            NotifyPropertyRead("RSV_DATA_ADC_11")
            Return pvt_RSV_DATA_ADC_11
        End Get
    End Property
    Public Overridable ReadOnly Property ADC_DONE_11 As UShort
        Get
            If IoInterface.IsOpen Then Read_DATA_ADC(11)
            NotifyPropertyRead("ADC_DONE_11")
            Return pvt_ADC_DONE_11
        End Get
    End Property
    Public Overridable ReadOnly Property ADC_VALUE_11 As UShort
        Get
            If IoInterface.IsOpen Then Read_DATA_ADC(11)
            NotifyPropertyRead("ADC_VALUE_11")
            Return pvt_ADC_VALUE_11
        End Get
    End Property
    ''' <summary>
    ''' ADC index 12. Overriding one of these getters in a derived class replaces only that field's
    ''' read path; its siblings still call Read_DATA_ADC(12) themselves.
    ''' </summary>
    Public Overridable ReadOnly Property RSV_DATA_ADC_12 As UShort
        Get
            If IoInterface.IsOpen Then Read_DATA_ADC(12)
            NotifyPropertyRead("RSV_DATA_ADC_12")
            Return pvt_RSV_DATA_ADC_12
        End Get
    End Property
    Public Overridable ReadOnly Property ADC_DONE_12 As UShort
        Get
            If IoInterface.IsOpen Then Read_DATA_ADC(12)
            NotifyPropertyRead("ADC_DONE_12")
            Return pvt_ADC_DONE_12
        End Get
    End Property
    Public Overridable ReadOnly Property ADC_VALUE_12 As UShort
        Get
            If IoInterface.IsOpen Then Read_DATA_ADC(12)
            NotifyPropertyRead("ADC_VALUE_12")
            Return pvt_ADC_VALUE_12
        End Get
    End Property
    Public Overridable ReadOnly Property RSV_DATA_ADC_13 As UShort
        Get
            If IoInterface.IsOpen Then Read_DATA_ADC(13)
            NotifyPropertyRead("RSV_DATA_ADC_13")
            Return pvt_RSV_DATA_ADC_13
        End Get
    End Property
    Public Overridable ReadOnly Property ADC_DONE_13 As UShort
        Get
            If IoInterface.IsOpen Then Read_DATA_ADC(13)
            NotifyPropertyRead("ADC_DONE_13")
            Return pvt_ADC_DONE_13
        End Get
    End Property
    Public Overridable ReadOnly Property ADC_VALUE_13 As UShort
        Get
            If IoInterface.IsOpen Then Read_DATA_ADC(13)
            NotifyPropertyRead("ADC_VALUE_13")
            Return pvt_ADC_VALUE_13
        End Get
    End Property
    Public Overridable ReadOnly Property RSV_DATA_ADC_14 As UShort
        Get
            If IoInterface.IsOpen Then Read_DATA_ADC(14)
            NotifyPropertyRead("RSV_DATA_ADC_14")
            Return pvt_RSV_DATA_ADC_14
        End Get
    End Property
    Public Overridable ReadOnly Property ADC_DONE_14 As UShort
        Get
            If IoInterface.IsOpen Then Read_DATA_ADC(14)
            NotifyPropertyRead("ADC_DONE_14")
            Return pvt_ADC_DONE_14
        End Get
    End Property
    Public Overridable ReadOnly Property ADC_VALUE_14 As UShort
        Get
            If IoInterface.IsOpen Then Read_DATA_ADC(14)
            NotifyPropertyRead("ADC_VALUE_14")
            Return pvt_ADC_VALUE_14
        End Get
    End Property
    ''' <summary>
    ''' ADC index 15. Listeners on NotifyPropertyRead receive this property's own name, so they can
    ''' tell which field of index 15 was accessed.
    ''' </summary>
    Public Overridable ReadOnly Property RSV_DATA_ADC_15 As UShort
        Get
            If IoInterface.IsOpen Then Read_DATA_ADC(15)
            NotifyPropertyRead("RSV_DATA_ADC_15")
            Return pvt_RSV_DATA_ADC_15
        End Get
    End Property
    Public Overridable ReadOnly Property ADC_DONE_15 As UShort
        Get
            If IoInterface.IsOpen Then Read_DATA_ADC(15)
            NotifyPropertyRead("ADC_DONE_15")
            Return pvt_ADC_DONE_15
        End Get
    End Property
    Public Overridable ReadOnly Property ADC_VALUE_15 As UShort
        Get
            If IoInterface.IsOpen Then Read_DATA_ADC(15)
            NotifyPropertyRead("ADC_VALUE_15")
            Return pvt_ADC_VALUE_15
        End Get
    End Property
    Public Overridable ReadOnly Property RSV_DATA_ADC_16 As UShort
        Get
            If IoInterface.IsOpen Then Read_DATA_ADC(16)
            NotifyPropertyRead("RSV_DATA_ADC_16")
            Return pvt_RSV_DATA_ADC_16
        End Get
    End Property
    Public Overridable ReadOnly Property ADC_DONE_16 As UShort
        Get
            If IoInterface.IsOpen Then Read_DATA_ADC(16)
            NotifyPropertyRead("ADC_DONE_16")
            Return pvt_ADC_DONE_16
        End Get
    End Property
    Public Overridable ReadOnly Property ADC_VALUE_16 As UShort
        Get
            If IoInterface.IsOpen Then Read_DATA_ADC(16)
            NotifyPropertyRead("ADC_VALUE_16")
            Return pvt_ADC_VALUE_16
        End Get
    End Property
    ''' <summary>
    ''' ADC index 17 is read through Read_DATA_ADC(17) in the same way as the lower indexes.
    ''' </summary>
    Public Overridable ReadOnly Property RSV_DATA_ADC_17 As UShort
        Get
            If IoInterface.IsOpen Then Read_DATA_ADC(17)
            NotifyPropertyRead("RSV_DATA_ADC_17")
            Return pvt_RSV_DATA_ADC_17
        End Get
    End Property
    ''' <summary>
    ''' Done flag for ADC index 17. It is refreshed by a read of its own, separate from any read
    ''' made for RSV_DATA_ADC_17.
    ''' </summary>
    Public Overridable ReadOnly Property ADC_DONE_17 As UShort
        Get
            ' The read happens before the notification, so a NotifyPropertyRead listener that
            ' inspects the cache sees the refreshed state for index 17.
            If IoInterface.IsOpen Then Read_DATA_ADC(17)
            NotifyPropertyRead("ADC_DONE_17")
            Return pvt_ADC_DONE_17
        End Get
    End Property

#End Region


End Class
