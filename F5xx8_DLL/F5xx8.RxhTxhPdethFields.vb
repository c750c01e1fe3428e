' Exposes fields of device registers as overridable UShort properties whose accessors reach the
' hardware through IoInterface whenever it is open. Every getter first calls the Read_ routine for
' its register, then raises NotifyPropertyRead, then returns its private backing field. Every
' setter may re-read first when READ_MODIFY_WRITE is set, then stores the value, writes the
' register back and raises NotifyPropertyChanged. Properties are grouped by the Read_/Write_ pair
' they call, so touching any field of a group calls the same routine as its neighbours. While
' IoInterface is closed, the properties act as a plain cache that only stores, returns and
' notifies.
Partial Public Class F5xx8
    Implements System.ComponentModel.INotifyPropertyChanged

#Region "Register Fields"

#Region "Register: RXH_LNA"
    ''' <summary>
    ''' First of five properties on the Read_RXH_LNA and Write_RXH_LNA pair. Its shape is repeated
    ''' by most properties below: on get, refresh, notify, return the cache; on set, optional
    ''' refresh, store, write, notify.
    ''' </summary>
    Public Overridable Property RXH_LNA2_BIAS As UShort
        Get
            ' The refresh runs only while the interface is open. When it is closed, this returns
            ' whatever the backing field last held, with no device access.
            If IoInterface.IsOpen Then Read_RXH_LNA()
            ' The read notification fires after the refresh has run, and it fires on every get,
            ' including gets that touched no hardware because the interface was closed.
            NotifyPropertyRead("RXH_LNA2_BIAS")
            ' Returning the backing field rather than a value from the read call means
            ' Read_RXH_LNA is what brings device state into the property.
            Return pvt_RXH_LNA2_BIAS
        End Get
        Set(value As UShort)
            ' VB's And does not short-circuit, so both operands are evaluated every time, and the
            ' pre-read runs only when both are true. It comes before the assignment, so a field
            ' the read refreshes cannot overwrite the caller's new value.
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then
                Read_RXH_LNA()
            End If
            ' There is no range check here. Any UShort from 0 to 65535 is stored as given, and how
            ' bits beyond this field's width are handled is left to Write_RXH_LNA.
            pvt_RXH_LNA2_BIAS = value
            ' Example: with the interface open and READ_MODIFY_WRITE true, setting 3 runs
            ' Read_RXH_LNA, stores 3, runs Write_RXH_LNA, then notifies. With the interface
            ' closed, only the store and the notification happen, so the device keeps its old
            ' setting until a later write to this register.
            If IoInterface.IsOpen Then Write_RXH_LNA()
            ' Change notification comes after the write, so listeners run once the device transfer
            ' has been attempted. An exception thrown by the write skips the notification, while
            ' the backing field already holds the new value.
            NotifyPropertyChanged("RXH_LNA2_BIAS")
        End Set
    End Property
    ''' <summary>
    ''' Uses the same Read_RXH_LNA/Write_RXH_LNA pair as RXH_LNA2_BIAS. Setting it therefore calls
    ''' the same write routine as setting any other field of this register.
    ''' </summary>
    Public Overridable Property RXH_LNA1_PT As UShort
        Get
            If IoInterface.IsOpen Then Read_RXH_LNA()
            NotifyPropertyRead("RXH_LNA1_PT")
            Return pvt_RXH_LNA1_PT
        End Get
        Set(value As UShort)
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then
                Read_RXH_LNA()
            End If
            pvt_RXH_LNA1_PT = value
            If IoInterface.IsOpen Then Write_RXH_LNA()
            NotifyPropertyChanged("RXH_LNA1_PT")
        End Set
    End Property
    ''' <summary>
    ''' Same pattern on the RXH_LNA pair. Each get costs a full Read_RXH_LNA call, so reading all
    ''' five fields of this region one after another makes five reads.
    ''' </summary>
    Public Overridable Property RXH_LNA1_BIAS As UShort
        Get
            If IoInterface.IsOpen Then Read_RXH_LNA()
            NotifyPropertyRead("RXH_LNA1_BIAS")
            Return pvt_RXH_LNA1_BIAS
        End Get
        Set(value As UShort)
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then
                Read_RXH_LNA()
            End If
            pvt_RXH_LNA1_BIAS = value
            If IoInterface.IsOpen Then Write_RXH_LNA()
            NotifyPropertyChanged("RXH_LNA1_BIAS")
        End Set
    End Property
    ''' <summary>
    ''' Another RXH_LNA field. A set with READ_MODIFY_WRITE on and the interface open makes two
    ''' device calls, one read and one write, whichever field of the group is changed.
    ''' </summary>
    Public Overridable Property RXH_LINMODE As UShort
        Get
            If IoInterface.IsOpen Then Read_RXH_LNA()
            NotifyPropertyRead("RXH_LINMODE")
            Return pvt_RXH_LINMODE
        End Get
        Set(value As UShort)
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then
                Read_RXH_LNA()
            End If
            pvt_RXH_LINMODE = value
            If IoInterface.IsOpen Then Write_RXH_LNA()
            NotifyPropertyChanged("RXH_LINMODE")
        End Set
    End Property
    ''' <summary>
    ''' Last field on the RXH_LNA pair. Its value travels through the same routines as the other
    ''' four, so a caller cannot move this field without calling them.
    ''' </summary>
    Public Overridable Property RXH_LINMODE_EXTPINEN As UShort
        Get
            If IoInterface.IsOpen Then Read_RXH_LNA()
            NotifyPropertyRead("RXH_LINMODE_EXTPINEN")
            Return pvt_RXH_LINMODE_EXTPINEN
        End Get
        Set(value As UShort)
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then
                Read_RXH_LNA()
            End If
            pvt_RXH_LINMODE_EXTPINEN = value
            If IoInterface.IsOpen Then Write_RXH_LNA()
            NotifyPropertyChanged("RXH_LINMODE_EXTPINEN")
        End Set
    End Property
#End Region
#Region "Register: RXH_PS_VGA"
    ''' <summary>
    ''' First property on Read_RXH_PS_VGA/Write_RXH_PS_VGA. The region also holds two correction
    ''' properties that use the RXH_SET routines instead, so region membership alone does not tell
    ''' which routine a property calls.
    ''' </summary>
    Public Overridable Property RSV_RXH_PS_VGA As UShort
        Get
            ' Reading any field of this group refreshes through the same routine, so the getter's
            ' cost does not depend on which field is asked for.
            If IoInterface.IsOpen Then Read_RXH_PS_VGA()
            NotifyPropertyRead("RSV_RXH_PS_VGA")
            Return pvt_RSV_RXH_PS_VGA
        End Get
        Set(value As UShort)
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then
                Read_RXH_PS_VGA()
            End If
            pvt_RSV_RXH_PS_VGA = value
            If IoInterface.IsOpen Then Write_RXH_PS_VGA()
            NotifyPropertyChanged("RSV_RXH_PS_VGA")
        End Set
    End Property
    ''' <summary>
    ''' Follows the standard pattern on the RXH_PS_VGA pair. On a closed interface, the value set
    ''' here is held only in the backing field.
    ''' </summary>
    Public Overridable Property RXH_VGA_PT As UShort
        Get
            If IoInterface.IsOpen Then Read_RXH_PS_VGA()
            NotifyPropertyRead("RXH_VGA_PT")
            Return pvt_RXH_VGA_PT
        End Get
        Set(value As UShort)
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then
                Read_RXH_PS_VGA()
            End If
            pvt_RXH_VGA_PT = value
            If IoInterface.IsOpen Then Write_RXH_PS_VGA()
            NotifyPropertyChanged("RXH_VGA_PT")
        End Set
    End Property
    ''' <summary>
    ''' Same pattern on the RXH_PS_VGA pair. The optional pre-read before the store is what lets a
    ''' set start from current device state when READ_MODIFY_WRITE is on.
    ''' </summary>
    Public Overridable Property RXH_VGA_BIAS As UShort
        Get
            If IoInterface.IsOpen Then Read_RXH_PS_VGA()
            NotifyPropertyRead("RXH_VGA_BIAS")
            Return pvt_RXH_VGA_BIAS
        End Get
        Set(value As UShort)
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then
                Read_RXH_PS_VGA()
            End If
            pvt_RXH_VGA_BIAS = value
            If IoInterface.IsOpen Then Write_RXH_PS_VGA()
            NotifyPropertyChanged("RXH_VGA_BIAS")
        End Set
    End Property
    ''' <summary>
    ''' Another field routed through Read_RXH_PS_VGA and Write_RXH_PS_VGA, with the same
    ''' notify-after-write order.
    ''' </summary>
    Public Overridable Property RSV_RXH_6_5 As UShort
        Get
            If IoInterface.IsOpen Then Read_RXH_PS_VGA()
            NotifyPropertyRead("RSV_RXH_6_5")
            Return pvt_RSV_RXH_6_5
        End Get
        Set(value As UShort)
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then
                Read_RXH_PS_VGA()
            End If
            pvt_RSV_RXH_6_5 = value
            If IoInterface.IsOpen Then Write_RXH_PS_VGA()
            NotifyPropertyChanged("RSV_RXH_6_5")
        End Set
    End Property
    ''' <summary>
    ''' Gain correction is read through index 1 of the RXH_SET routines only, but written with
    ''' indices 1, 2, 3 and 4. One assignment on an open interface therefore issues four write
    ''' calls, while one get issues a single read.
    ''' </summary>
    Public Overridable Property RXH_GAIN_CORR As UShort
        Get
            If IoInterface.IsOpen Then Read_RXH_SET(1)
            NotifyPropertyRead("RXH_GAIN_CORR")
            Return pvt_RXH_GAIN_CORR
        End Get
        Set(value As UShort)
            If READ_MODIFY_WRITE Then Read_RXH_SET(1)
            pvt_RXH_GAIN_CORR = value
            ' Here notification is raised before the device writes, unlike the standard pattern.
            ' Listeners see the new value even if one of the writes that follow throws.
            NotifyPropertyChanged("RXH_GAIN_CORR")
            ' When the interface is closed, none of the four writes happen and only the cached
            ' value and the notification change.
            If IoInterface.IsOpen Then
                ' The writes run in ascending index order. If one of them throws, the later
                ' indices are not written for this change.
                Write_RXH_SET(1)
                Write_RXH_SET(2)
                Write_RXH_SET(3)
                Write_RXH_SET(4)
            End If
        End Set
    End Property
    ''' <summary>
    ''' Phase correction uses the same index-1 read and the same four writes as RXH_GAIN_CORR, so
    ''' setting either property makes the identical sequence of Write_RXH_SET calls.
    ''' </summary>
    Public Overridable Property RXH_PHASE_CORR As UShort
        Get
            If IoInterface.IsOpen Then Read_RXH_SET(1)
            NotifyPropertyRead("RXH_PHASE_CORR")
            Return pvt_RXH_PHASE_CORR
        End Get
        Set(value As UShort)
            If READ_MODIFY_WRITE Then Read_RXH_SET(1)
            pvt_RXH_PHASE_CORR = value
            ' As with gain correction, notification precedes the writes, so a listener reading
            ' this property back on an open interface triggers Read_RXH_SET(1) before the writes
            ' have run.
            NotifyPropertyChanged("RXH_PHASE_CORR")
            If IoInterface.IsOpen Then
                Write_RXH_SET(1)
                Write_RXH_SET(2)
                Write_RXH_SET(3)
                Write_RXH_SET(4)
            End If
        End Set
    End Property
    ''' <summary>
    ''' Although it sits beside the SET-based corrections, this correction field goes through
    ''' Read_RXH_PS_VGA/Write_RXH_PS_VGA like the other fields of its region, and it notifies after
    ''' writing.
    ''' </summary>
    Public Overridable Property RXH_PS_CORR As UShort
        Get
            If IoInterface.IsOpen Then Read_RXH_PS_VGA()
            NotifyPropertyRead("RXH_PS_CORR")
            Return pvt_RXH_PS_CORR
        End Get
        Set(value As UShort)
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then
                Read_RXH_PS_VGA()
            End If
            pvt_RXH_PS_CORR = value
            If IoInterface.IsOpen Then Write_RXH_PS_VGA()
            NotifyPropertyChanged("RXH_PS_CORR")
        End Set
    End Property
    ''' <summary>
    ''' Standard pattern on the RXH_PS_VGA pair, so it calls the same routines as RXH_PS_CORR.
    ''' </summary>
    Public Overridable Property RXH_PS_PT As UShort
        Get
            If IoInterface.IsOpen Then Read_RXH_PS_VGA()
            NotifyPropertyRead("RXH_PS_PT")
            Return pvt_RXH_PS_PT
        End Get
        Set(value As UShort)
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then
                Read_RXH_PS_VGA()
            End If
            pvt_RXH_PS_PT = value
            If IoInterface.IsOpen Then Write_RXH_PS_VGA()
            NotifyPropertyChanged("RXH_PS_PT")
        End Set
    End Property
    ''' <summary>
    ''' Last field on the RXH_PS_VGA pair. With READ_MODIFY_WRITE off, a set writes immediately
    ''' without refreshing first.
    ''' </summary>
    Public Overridable Property RXH_PS_BIAS As UShort
        Get
            If IoInterface.IsOpen Then Read_RXH_PS_VGA()
            NotifyPropertyRead("RXH_PS_BIAS")
            Return pvt_RXH_PS_BIAS
        End Get
        Set(value As UShort)
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then
                Read_RXH_PS_VGA()
            End If
            pvt_RXH_PS_BIAS = value
            If IoInterface.IsOpen Then Write_RXH_PS_VGA()
            NotifyPropertyChanged("RXH_PS_BIAS")
        End Set
    End Property
#End Region
#Region "Register: RXH_SPARE1"
    ''' <summary>
    ''' The only property on Read_RXH_SPARE1/Write_RXH_SPARE1, so each get or set here calls that
    ''' pair and nothing else.
    ''' </summary>
    Public Overridable Property RSV_RXH_SPARE1 As UShort
        Get
            If IoInterface.IsOpen Then Read_RXH_SPARE1()
            NotifyPropertyRead("RSV_RXH_SPARE1")
            Return pvt_RSV_RXH_SPARE1
        End Get
        Set(value As UShort)
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then
                Read_RXH_SPARE1()
            End If
            pvt_RSV_RXH_SPARE1 = value
            If IoInterface.IsOpen Then Write_RXH_SPARE1()
            NotifyPropertyChanged("RSV_RXH_SPARE1")
        End Set
    End Property
#End Region
#Region "Register: RXH_SPARE2"
    ''' <summary>
    ''' The only property on the RXH_SPARE2 pair, with the same refresh-then-return and
    ''' store-then-write order as the others.
    ''' </summary>
    Public Overridable Property RSV_RXH_SPARE2 As UShort
        Get
            If IoInterface.IsOpen Then Read_RXH_SPARE2()
            NotifyPropertyRead("RSV_RXH_SPARE2")
            Return pvt_RSV_RXH_SPARE2
        End Get
        Set(value As UShort)
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then
                Read_RXH_SPARE2()
            End If
            pvt_RSV_RXH_SPARE2 = value
            If IoInterface.IsOpen Then Write_RXH_SPARE2()
            NotifyPropertyChanged("RSV_RXH_SPARE2")
        End Set
    End Property
#End Region
#Region "Register: TXH_PA"
    ''' <summary>
    ''' First of seven properties on Read_TXH_PA/Write_TXH_PA. Changing any one of them calls
    ''' Write_TXH_PA.
    ''' </summary>
    Public Overridable Property RSV_TXH_PA As UShort
        Get
            ' Each get on this group calls Read_TXH_PA once. A caller that reads all seven fields
            ' in turn makes seven calls.
            If IoInterface.IsOpen Then Read_TXH_PA()
            NotifyPropertyRead("RSV_TXH_PA")
            Return pvt_RSV_TXH_PA
        End Get
        Set(value As UShort)
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then
                Read_TXH_PA()
            End If
            pvt_RSV_TXH_PA = value
            If IoInterface.IsOpen Then Write_TXH_PA()
            NotifyPropertyChanged("RSV_TXH_PA")
        End Set
    End Property
    ''' <summary>
    ''' Standard pattern on the TXH_PA pair. The setter performs no validation beyond the UShort
    ''' type.
    ''' </summary>
    Public Overridable Property TXH_PA_FB As UShort
        Get
            If IoInterface.IsOpen Then Read_TXH_PA()
            NotifyPropertyRead("TXH_PA_FB")
            Return pvt_TXH_PA_FB
        End Get
        Set(value As UShort)
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then
                Read_TXH_PA()
            End If
            pvt_TXH_PA_FB = value
            If IoInterface.IsOpen Then Write_TXH_PA()
            NotifyPropertyChanged("TXH_PA_FB")
        End Set
    End Property
    ''' <summary>
    ''' Standard pattern on the TXH_PA pair. On a closed interface, setting it changes only the
    ''' cache and fires PropertyChanged.
    ''' </summary>
    Public Overridable Property TXH_PA_BIASR As UShort
        Get
            If IoInterface.IsOpen Then Read_TXH_PA()
            NotifyPropertyRead("TXH_PA_BIASR")
            Return pvt_TXH_PA_BIASR
        End Get
        Set(value As UShort)
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then
                Read_TXH_PA()
            End If
            pvt_TXH_PA_BIASR = value
            If IoInterface.IsOpen Then Write_TXH_PA()
            NotifyPropertyChanged("TXH_PA_BIASR")
        End Set
    End Property
    ''' <summary>
    ''' Standard pattern on the TXH_PA pair, with the optional pre-read placed before the store so
    ''' the new value is the one written.
    ''' </summary>
    Public Overridable Property TXH_PA_CASCCAP As UShort
        Get
            If IoInterface.IsOpen Then Read_TXH_PA()
            NotifyPropertyRead("TXH_PA_CASCCAP")
            Return pvt_TXH_PA_CASCCAP
        End Get
        Set(value As UShort)
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then
                Read_TXH_PA()
            End If
            pvt_TXH_PA_CASCCAP = value
            If IoInterface.IsOpen Then Write_TXH_PA()
            NotifyPropertyChanged("TXH_PA_CASCCAP")
        End Set
    End Property
    ''' <summary>
    ''' Another TXH_PA field, using the same routines as its six neighbours.
    ''' </summary>
    Public Overridable Property TXH_PA_BG As UShort
        Get
            If IoInterface.IsOpen Then Read_TXH_PA()
            NotifyPropertyRead("TXH_PA_BG")
            Return pvt_TXH_PA_BG
        End Get
        Set(value As UShort)
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then
                Read_TXH_PA()
            End If
            pvt_TXH_PA_BG = value
            If IoInterface.IsOpen Then Write_TXH_PA()
            NotifyPropertyChanged("TXH_PA_BG")
        End Set
    End Property
    ''' <summary>
    ''' Standard pattern on the TXH_PA pair. Notification follows the write, so listeners see the
    ''' change only after the device call returns.
    ''' </summary>
    Public Overridable Property TXH_PA_CASCBIAS As UShort
        Get
            If IoInterface.IsOpen Then Read_TXH_PA()
            NotifyPropertyRead("TXH_PA_CASCBIAS")
            Return pvt_TXH_PA_CASCBIAS
        End Get
        Set(value As UShort)
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then
                Read_TXH_PA()
            End If
            pvt_TXH_PA_CASCBIAS = value
            If IoInterface.IsOpen Then Write_TXH_PA()
            NotifyPropertyChanged("TXH_PA_CASCBIAS")
        End Set
    End Property
    ''' <summary>
    ''' Last field on the TXH_PA pair.
    ''' </summary>
    Public Overridable Property TXH_PA_BIAS As UShort
        Get
            If IoInterface.IsOpen Then Read_TXH_PA()
            NotifyPropertyRead("TXH_PA_BIAS")
            Return pvt_TXH_PA_BIAS
        End Get
        Set(value As UShort)
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then
                Read_TXH_PA()
            End If
            pvt_TXH_PA_BIAS = value
            If IoInterface.IsOpen Then Write_TXH_PA()
            NotifyPropertyChanged("TXH_PA_BIAS")
        End Set
    End Property
#End Region
#Region "Register: TXH_DRV"
    ''' <summary>
    ''' First of seven properties on Read_TXH_DRV/Write_TXH_DRV. Each set on an open interface makes
    ''' one write, plus one read when READ_MODIFY_WRITE is on.
    ''' </summary>
    Public Overridable Property RSV_TXH_DRV As UShort
        Get
            If IoInterface.IsOpen Then Read_TXH_DRV()
            NotifyPropertyRead("RSV_TXH_DRV")
            Return pvt_RSV_TXH_DRV
        End Get
        Set(value As UShort)
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then
                Read_TXH_DRV()
            End If
            pvt_RSV_TXH_DRV = value
            If IoInterface.IsOpen Then Write_TXH_DRV()
            NotifyPropertyChanged("RSV_TXH_DRV")
        End Set
    End Property
    ''' <summary>
    ''' Standard pattern on the TXH_DRV pair.
    ''' </summary>
    Public Overridable Property TXH_DA_INPUTRTUNE As UShort
        Get
            If IoInterface.IsOpen Then Read_TXH_DRV()
            NotifyPropertyRead("TXH_DA_INPUTRTUNE")
            Return pvt_TXH_DA_INPUTRTUNE
        End Get
        Set(value As UShort)
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then
                Read_TXH_DRV()
            End If
            pvt_TXH_DA_INPUTRTUNE = value
            If IoInterface.IsOpen Then Write_TXH_DRV()
            NotifyPropertyChanged("TXH_DA_INPUTRTUNE")
        End Set
    End Property
    ''' <summary>
    ''' Standard pattern on the TXH_DRV pair. A get on a closed interface still raises
    ''' NotifyPropertyRead.
    ''' </summary>
    Public Overridable Property TXH_DA_INTERCTUNE As UShort
        Get
            If IoInterface.IsOpen Then Read_TXH_DRV()
            NotifyPropertyRead("TXH_DA_INTERCTUNE")
            Return pvt_TXH_DA_INTERCTUNE
        End Get
        Set(value As UShort)
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then
                Read_TXH_DRV()
            End If
            pvt_TXH_DA_INTERCTUNE = value
            If IoInterface.IsOpen Then Write_TXH_DRV()
            NotifyPropertyChanged("TXH_DA_INTERCTUNE")
        End Set
    End Property
    ''' <summary>
    ''' Another TXH_DRV field, sharing both routines with the rest of the region.
    ''' </summary>
    Public Overridable Property TXH_DA_INPUTCTUNE As UShort
        Get
            If IoInterface.IsOpen Then Read_TXH_DRV()
            NotifyPropertyRead("TXH_DA_INPUTCTUNE")
            Return pvt_TXH_DA_INPUTCTUNE
        End Get
        Set(value As UShort)
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then
                Read_TXH_DRV()
            End If
            pvt_TXH_DA_INPUTCTUNE = value
            If IoInterface.IsOpen Then Write_TXH_DRV()
            NotifyPropertyChanged("TXH_DA_INPUTCTUNE")
        End Set
    End Property
    ''' <summary>
    ''' Standard pattern on the TXH_DRV pair.
    ''' </summary>
    Public Overridable Property TXH_DA_PT As UShort
        Get
            If IoInterface.IsOpen Then Read_TXH_DRV()
            NotifyPropertyRead("TXH_DA_PT")
            Return pvt_TXH_DA_PT
        End Get
        Set(value As UShort)
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then
                Read_TXH_DRV()
            End If
            pvt_TXH_DA_PT = value
            If IoInterface.IsOpen Then Write_TXH_DRV()
            NotifyPropertyChanged("TXH_DA_PT")
        End Set
    End Property
    ''' <summary>
    ''' Standard pattern on the TXH_DRV pair, with the notification raised last.
    ''' </summary>
    Public Overridable Property TXH_DA_CASCBIAS As UShort
        Get
            If IoInterface.IsOpen Then Read_TXH_DRV()
            NotifyPropertyRead("TXH_DA_CASCBIAS")
            Return pvt_TXH_DA_CASCBIAS
        End Get
        Set(value As UShort)
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then
                Read_TXH_DRV()
            End If
            pvt_TXH_DA_CASCBIAS = value
            If IoInterface.IsOpen Then Write_TXH_DRV()
            NotifyPropertyChanged("TXH_DA_CASCBIAS")
        End Set
    End Property
    ''' <summary>
    ''' Last field on the TXH_DRV pair.
    ''' </summary>
    Public Overridable Property TXH_DA_BIAS As UShort
        Get
            If IoInterface.IsOpen Then Read_TXH_DRV()
            NotifyPropertyRead("TXH_DA_BIAS")
            Return pvt_TXH_DA_BIAS
        End Get
        Set(value As UShort)
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then
                Read_TXH_DRV()
            End If
            pvt_TXH_DA_BIAS = value
            If IoInterface.IsOpen Then Write_TXH_DRV()
            NotifyPropertyChanged("TXH_DA_BIAS")
        End Set
    End Property
#End Region
#Region "Register: TXH_PS_VGA"
    ''' <summary>
    ''' First property on Read_TXH_PS_VGA/Write_TXH_PS_VGA. As in the RXH region, two correction
    ''' properties here use the indexed TXH_SET routines instead.
    ''' </summary>
    Public Overridable Property RSV_TXH_PS_VGA As UShort
        Get
            If IoInterface.IsOpen Then Read_TXH_PS_VGA()
            NotifyPropertyRead("RSV_TXH_PS_VGA")
            Return pvt_RSV_TXH_PS_VGA
        End Get
        Set(value As UShort)
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then
                Read_TXH_PS_VGA()
            End If
            pvt_RSV_TXH_PS_VGA = value
            If IoInterface.IsOpen Then Write_TXH_PS_VGA()
            NotifyPropertyChanged("RSV_TXH_PS_VGA")
        End Set
    End Property
    ''' <summary>
    ''' Has the same one-read, four-write shape as RXH_GAIN_CORR, but on the TXH_SET routines.
    ''' </summary>
    Public Overridable Property TXH_GAIN_CORR As UShort
        Get
            If IoInterface.IsOpen Then Read_TXH_SET(1)
            NotifyPropertyRead("TXH_GAIN_CORR")
            Return pvt_TXH_GAIN_CORR
        End Get
        Set(value As UShort)
            ' Here the pre-read needs both READ_MODIFY_WRITE and an open interface before
            ' Read_TXH_SET(1) is called.
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then Read_TXH_SET(1)
            pvt_TXH_GAIN_CORR = value
            ' Notification is raised before the writes, so listeners run even when the interface
            ' is closed and no write happens.
            NotifyPropertyChanged("TXH_GAIN_CORR")
            If IoInterface.IsOpen Then
                ' Indices 1 to 4 are written in ascending order. Example: one assignment on an
                ' open interface with READ_MODIFY_WRITE on makes one read and four writes, five
                ' device calls in total.
                Write_TXH_SET(1)
                Write_TXH_SET(2)
                Write_TXH_SET(3)
                Write_TXH_SET(4)
            End If
        End Set
    End Property
    ''' <summary>
    ''' Phase correction mirrors TXH_GAIN_CORR: the read uses index 1, and a set writes indices 1
    ''' through 4 after notifying.
    ''' </summary>
    Public Overridable Property TXH_PHASE_CORR As UShort
        Get
            If IoInterface.IsOpen Then Read_TXH_SET(1)
            NotifyPropertyRead("TXH_PHASE_CORR")
            Return pvt_TXH_PHASE_CORR
        End Get
        Set(value As UShort)
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then Read_TXH_SET(1)
            pvt_TXH_PHASE_CORR = value
            NotifyPropertyChanged("TXH_PHASE_CORR")
            If IoInterface.IsOpen Then
                Write_TXH_SET(1)
                Write_TXH_SET(2)
                Write_TXH_SET(3)
                Write_TXH_SET(4)
            End If
        End Set
    End Property
    ''' <summary>
    ''' Unlike the two properties above, this correction field uses the TXH_PS_VGA pair and notifies
    ''' after its single write.
    ''' </summary>
    Public Overridable Property TXH_PS_CORR As UShort
        Get
            If IoInterface.IsOpen Then Read_TXH_PS_VGA()
            NotifyPropertyRead("TXH_PS_CORR")
            Return pvt_TXH_PS_CORR
        End Get
        Set(value As UShort)
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then
                Read_TXH_PS_VGA()
            End If
            pvt_TXH_PS_CORR = value
            If IoInterface.IsOpen Then Write_TXH_PS_VGA()
            NotifyPropertyChanged("TXH_PS_CORR")
        End Set
    End Property
    ''' <summary>
    ''' Standard pattern on the TXH_PS_VGA pair.
    ''' </summary>
    Public Overridable Property TXH_PS_PT As UShort
        Get
            If IoInterface.IsOpen Then Read_TXH_PS_VGA()
            NotifyPropertyRead("TXH_PS_PT")
            Return pvt_TXH_PS_PT
        End Get
        Set(value As UShort)
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then
                Read_TXH_PS_VGA()
            End If
            pvt_TXH_PS_PT = value
            If IoInterface.IsOpen Then Write_TXH_PS_VGA()
            NotifyPropertyChanged("TXH_PS_PT")
        End Set
    End Property
    ''' <summary>
    ''' Standard pattern on the TXH_PS_VGA pair.
    ''' </summary>
    Public Overridable Property TXH_PS_BIAS As UShort
        Get
            If IoInterface.IsOpen Then Read_TXH_PS_VGA()
            NotifyPropertyRead("TXH_PS_BIAS")
            Return pvt_TXH_PS_BIAS
        End Get
        Set(value As UShort)
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then
                Read_TXH_PS_VGA()
            End If
            pvt_TXH_PS_BIAS = value
            If IoInterface.IsOpen Then Write_TXH_PS_VGA()
            NotifyPropertyChanged("TXH_PS_BIAS")
        End Set
    End Property
    ''' <summary>
    ''' Standard pattern on the TXH_PS_VGA pair. Setting it on an open interface calls the same
    ''' write routine as the neighbouring fields.
    ''' </summary>
    Public Overridable Property TXH_VGA2_PT As UShort
        Get
            If IoInterface.IsOpen Then Read_TXH_PS_VGA()
            NotifyPropertyRead("TXH_VGA2_PT")
            Return pvt_TXH_VGA2_PT
        End Get
        Set(value As UShort)
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then
                Read_TXH_PS_VGA()
            End If
            pvt_TXH_VGA2_PT = value
            If IoInterface.IsOpen Then Write_TXH_PS_VGA()
            NotifyPropertyChanged("TXH_VGA2_PT")
        End Set
    End Property
    ''' <summary>
    ''' Standard pattern on the TXH_PS_VGA pair.
    ''' </summary>
    Public Overridable Property TXH_VGA2_BIAS As UShort
        Get
            If IoInterface.IsOpen Then Read_TXH_PS_VGA()
            NotifyPropertyRead("TXH_VGA2_BIAS")
            Return pvt_TXH_VGA2_BIAS
        End Get
        Set(value As UShort)
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then
                Read_TXH_PS_VGA()
            End If
            pvt_TXH_VGA2_BIAS = value
            If IoInterface.IsOpen Then Write_TXH_PS_VGA()
            NotifyPropertyChanged("TXH_VGA2_BIAS")
        End Set
    End Property
    ''' <summary>
    ''' Standard pattern on the TXH_PS_VGA pair.
    ''' </summary>
    Public Overridable Property TXH_VGA1_PT As UShort
        Get
            If IoInterface.IsOpen Then Read_TXH_PS_VGA()
            NotifyPropertyRead("TXH_VGA1_PT")
            Return pvt_TXH_VGA1_PT
        End Get
        Set(value As UShort)
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then
                Read_TXH_PS_VGA()
            End If
            pvt_TXH_VGA1_PT = value
            If IoInterface.IsOpen Then Write_TXH_PS_VGA()
            NotifyPropertyChanged("TXH_VGA1_PT")
        End Set
    End Property
    ''' <summary>
    ''' Last field on the TXH_PS_VGA pair.
    ''' </summary>
    Public Overridable Property TXH_VGA1_BIAS As UShort
        Get
            If IoInterface.IsOpen Then Read_TXH_PS_VGA()
            NotifyPropertyRead("TXH_VGA1_BIAS")
            Return pvt_TXH_VGA1_BIAS
        End Get
        Set(value As UShort)
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then
                Read_TXH_PS_VGA()
            End If
            pvt_TXH_VGA1_BIAS = value
            If IoInterface.IsOpen Then Write_TXH_PS_VGA()
            NotifyPropertyChanged("TXH_VGA1_BIAS")
        End Set
    End Property
#End Region
#Region "Register: TXH_SPARE1"
    ''' <summary>
    ''' The only property on the TXH_SPARE1 pair, so its reads and writes involve no other
    ''' property's routines.
    ''' </summary>
    Public Overridable Property RSV_TXH_SPARE1 As UShort
        Get
            If IoInterface.IsOpen Then Read_TXH_SPARE1()
            NotifyPropertyRead("RSV_TXH_SPARE1")
            Return pvt_RSV_TXH_SPARE1
        End Get
        Set(value As UShort)
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then
                Read_TXH_SPARE1()
            End If
            pvt_RSV_TXH_SPARE1 = value
            If IoInterface.IsOpen Then Write_TXH_SPARE1()
            NotifyPropertyChanged("RSV_TXH_SPARE1")
        End Set
    End Property
#End Region
#Region "Register: TXH_SPARE2"
    ''' <summary>
    ''' The only property on the TXH_SPARE2 pair.
    ''' </summary>
    Public Overridable Property RSV_TXH_SPARE2 As UShort
        Get
            If IoInterface.IsOpen Then Read_TXH_SPARE2()
            NotifyPropertyRead("RSV_TXH_SPARE2")
            Return pvt_RSV_TXH_SPARE2
        End Get
        Set(value As UShort)
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then
                Read_TXH_SPARE2()
            End If
            pvt_RSV_TXH_SPARE2 = value
            If IoInterface.IsOpen Then Write_TXH_SPARE2()
            NotifyPropertyChanged("RSV_TXH_SPARE2")
        End Set
    End Property
#End Region
#Region "Register: PDETH"
    ''' <summary>
    ''' First of five properties on Read_PDETH/Write_PDETH.
    ''' </summary>
    Public Overridable Property RSV_PDETH As UShort
        Get
            If IoInterface.IsOpen Then Read_PDETH()
            NotifyPropertyRead("RSV_PDETH")
            Return pvt_RSV_PDETH
        End Get
        Set(value As UShort)
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then
                Read_PDETH()
            End If
            pvt_RSV_PDETH = value
            If IoInterface.IsOpen Then Write_PDETH()
            NotifyPropertyChanged("RSV_PDETH")
        End Set
    End Property
    ''' <summary>
    ''' Standard pattern on the PDETH pair.
    ''' </summary>
    Public Overridable Property PDETH_ATEST As UShort
        Get
            If IoInterface.IsOpen Then Read_PDETH()
            NotifyPropertyRead("PDETH_ATEST")
            Return pvt_PDETH_ATEST
        End Get
        Set(value As UShort)
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then
                Read_PDETH()
            End If
            pvt_PDETH_ATEST = value
            If IoInterface.IsOpen Then Write_PDETH()
            NotifyPropertyChanged("PDETH_ATEST")
        End Set
    End Property
    ''' <summary>
    ''' Standard pattern on the PDETH pair. The value is stored as given, with no check against any
    ''' range the field may have on the device.
    ''' </summary>
    Public Overridable Property PDETH_RANGE As UShort
        Get
            If IoInterface.IsOpen Then Read_PDETH()
            NotifyPropertyRead("PDETH_RANGE")
            Return pvt_PDETH_RANGE
        End Get
        Set(value As UShort)
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then
                Read_PDETH()
            End If
            pvt_PDETH_RANGE = value
            If IoInterface.IsOpen Then Write_PDETH()
            NotifyPropertyChanged("PDETH_RANGE")
        End Set
    End Property
    ''' <summary>
    ''' Standard pattern on the PDETH pair.
    ''' </summary>
    Public Overridable Property PDETH_AMPEN As UShort
        Get
            If IoInterface.IsOpen Then Read_PDETH()
            NotifyPropertyRead("PDETH_AMPEN")
            Return pvt_PDETH_AMPEN
        End Get
        Set(value As UShort)
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then
                Read_PDETH()
            End If
            pvt_PDETH_AMPEN = value
            If IoInterface.IsOpen Then Write_PDETH()
            NotifyPropertyChanged("PDETH_AMPEN")
        End Set
    End Property
    ''' <summary>
    ''' Despite its name, this property is read and written through the PDETH routines, so setting
    ''' it calls Write_PDETH like the other fields of the region.
    ''' </summary>
    Public Overridable Property SW_BIAS_H As UShort
        Get
            If IoInterface.IsOpen Then Read_PDETH()
            NotifyPropertyRead("SW_BIAS_H")
            Return pvt_SW_BIAS_H
        End Get
        Set(value As UShort)
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then
                Read_PDETH()
            End If
            pvt_SW_BIAS_H = value
            If IoInterface.IsOpen Then Write_PDETH()
            NotifyPropertyChanged("SW_BIAS_H")
        End Set
    End Property
#End Region
#Region "Register: RXV_SET"
    ''' <summary>
    ''' Reads and writes use index 1 of the RXV_SET routines only. Unlike the RXH and TXH
    ''' corrections, a set here makes a single indexed write.
    ''' </summary>
    Public Overridable Property RXV_PHASE_CTRL_1 As UShort
        Get
            If IoInterface.IsOpen Then Read_RXV_SET(1)
            NotifyPropertyRead("RXV_PHASE_CTRL_1")
            Return pvt_RXV_PHASE_CTRL_1
        End Get
        Set(value As UShort)
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then
                Read_RXV_SET(1)
            End If
            pvt_RXV_PHASE_CTRL_1 = value
            If IoInterface.IsOpen Then
                ' Only index 1 is written, so a change here issues one write call, against four
                ' for the correction properties.
                Write_RXV_SET(1)
            End If
            ' Notification comes after the write, matching the standard pattern rather than the
            ' correction properties.
            NotifyPropertyChanged("RXV_PHASE_CTRL_1")
        End Set
    End Property
    ''' <summary>
    ''' Shares index 1 of the RXV_SET routines with RXV_PHASE_CTRL_1, so setting either property
    ''' calls Write_RXV_SET(1), and reading either calls Read_RXV_SET(1).
    ''' </summary>
    Public Overridable Property RXV_GAIN_CTRL_1 As UShort
        Get
            If IoInterface.IsOpen Then Read_RXV_SET(1)
            NotifyPropertyRead("RXV_GAIN_CTRL_1")
            Return pvt_RXV_GAIN_CTRL_1
        End Get
        Set(value As UShort)
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then
                Read_RXV_SET(1)
            End If
            pvt_RXV_GAIN_CTRL_1 = value
            ' The write is skipped while the interface is closed, leaving the new gain value only
            ' in the backing field until a later write with index 1 on an open interface.
            If IoInterface.IsOpen Then
                Write_RXV_SET(1)
            End If
            NotifyPropertyChanged("RXV_GAIN_CTRL_1")
        End Set
    End Property
#End Region

#End Region

End Class
