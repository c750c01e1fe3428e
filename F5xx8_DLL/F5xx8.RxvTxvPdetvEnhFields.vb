' Exposes fields of several device registers as UShort properties, each kept in a pvt_ backing
' field and synchronised with the device when IoInterface.IsOpen is true. A getter calls the Read_
' method for its field's group, raises NotifyPropertyRead and returns the backing field. A setter
' may first call that same Read_ method when READ_MODIFY_WRITE is set, then stores the value,
' calls the group's Write_ method and raises NotifyPropertyChanged. Properties that share one
' Read_/Write_ pair are refreshed and written together, so changing one field sends its whole
' group. With the interface closed most properties act as a plain cache; the four gain and phase
' correction setters are the exception.
Option Explicit On
Imports System.ComponentModel

Partial Public Class F5xx8
    Implements INotifyPropertyChanged
#Region "Property Declarations"
    ''' <summary>
    ''' RXV_GAIN_CORR and RXV_PHASE_CORR share Read_RXV_SET and Write_RXV_SET, so a write of either
    ''' one also sends the other's cached value. Because the property is Overridable, a subclass
    ''' that overrides it replaces this whole read and write sequence unless it calls MyBase.
    ''' </summary>
    Public Overridable Property RXV_GAIN_CORR As UShort
        Get
            ' Every get with the interface open costs one Read_RXV_SET(1) call, because no value
            ' is cached between reads. The getter passes only index 1, while the setter writes
            ' indices 1 through 4.
            If IoInterface.IsOpen Then Read_RXV_SET(1)
            NotifyPropertyRead("RXV_GAIN_CORR")
            Return pvt_RXV_GAIN_CORR
        End Get
        Set(ByVal value As UShort)
            ' Unlike most setters here, this refresh depends on READ_MODIFY_WRITE alone and not on
            ' IoInterface.IsOpen, so Read_RXV_SET(1) runs even while the interface is closed. The
            ' refresh comes before the assignment, so anything that call stores in the backing
            ' fields cannot replace the new value.
            If READ_MODIFY_WRITE Then Read_RXV_SET(1)
            pvt_RXV_GAIN_CORR = value
            ' The change notification is raised before the writes. PropertyChanged handlers
            ' therefore see the new cached value while the device still holds the old one, whereas
            ' most other setters here notify only after writing.
            NotifyPropertyChanged("RXV_GAIN_CORR")
            If IoInterface.IsOpen Then
                ' Write_RXV_SET is called four times in the fixed order 1, 2, 3, 4. One assignment
                ' to this property therefore issues four write calls, and setting both gain and
                ' phase issues eight.
                Write_RXV_SET(1)
                Write_RXV_SET(2)
                Write_RXV_SET(3)
                Write_RXV_SET(4)
            End If
        End Set
    End Property
    ''' <summary>
    ''' Follows the same pattern as RXV_GAIN_CORR: a Read_RXV_SET(1) refresh, notification before
    ''' the writes, and the same four Write_RXV_SET calls.
    ''' </summary>
    Public Overridable Property RXV_PHASE_CORR As UShort
        Get
            If IoInterface.IsOpen Then Read_RXV_SET(1)
            NotifyPropertyRead("RXV_PHASE_CORR")
            Return pvt_RXV_PHASE_CORR
        End Get
        Set(ByVal value As UShort)
            ' Like RXV_GAIN_CORR, the read-back here is gated only on READ_MODIFY_WRITE, not on
            ' the interface being open.
            If READ_MODIFY_WRITE Then Read_RXV_SET(1)
            pvt_RXV_PHASE_CORR = value
            NotifyPropertyChanged("RXV_PHASE_CORR")
            If IoInterface.IsOpen Then
                Write_RXV_SET(1)
                Write_RXV_SET(2)
                Write_RXV_SET(3)
                Write_RXV_SET(4)
            End If
        End Set
    End Property
    ''' <summary>
    ''' RXV_PS_CORR, RXV_PS_PT and RXV_PS_BIAS form one group behind Read_RXV_PS_VGA and
    ''' Write_RXV_PS_VGA. They use the general setter order: optional read, assign, write, then
    ''' notify.
    ''' </summary>
    Public Overridable Property RXV_PS_CORR As UShort
        Get
            ' Reading all three properties of this group in turn, with the interface open, calls
            ' Read_RXV_PS_VGA three times.
            If IoInterface.IsOpen Then Read_RXV_PS_VGA()
            NotifyPropertyRead("RXV_PS_CORR")
            Return pvt_RXV_PS_CORR
        End Get
        Set(ByVal value As UShort)
            ' VB's And evaluates both operands, but the read runs only when both are True. For
            ' example, with READ_MODIFY_WRITE False the value goes straight into pvt_RXV_PS_CORR
            ' and then out through Write_RXV_PS_VGA, with no refresh of the group.
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then Read_RXV_PS_VGA()
            pvt_RXV_PS_CORR = value
            ' The write comes before the notification. If Write_RXV_PS_VGA throws, the backing
            ' field already holds the new value but NotifyPropertyChanged is never raised.
            If IoInterface.IsOpen Then Write_RXV_PS_VGA()
            NotifyPropertyChanged("RXV_PS_CORR")
        End Set
    End Property
    ''' <summary>
    ''' Shares the RXV_PS_VGA group, so setting it also resends RXV_PS_CORR and RXV_PS_BIAS from
    ''' their backing fields.
    ''' </summary>
    Public Overridable Property RXV_PS_PT As UShort
        Get
            If IoInterface.IsOpen Then Read_RXV_PS_VGA()
            NotifyPropertyRead("RXV_PS_PT")
            Return pvt_RXV_PS_PT
        End Get
        Set(ByVal value As UShort)
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then Read_RXV_PS_VGA()
            pvt_RXV_PS_PT = value
            If IoInterface.IsOpen Then Write_RXV_PS_VGA()
            NotifyPropertyChanged("RXV_PS_PT")
        End Set
    End Property
    ''' <summary>
    ''' This is the last member of the RXV_PS_VGA group and behaves the same as RXV_PS_PT.
    ''' </summary>
    Public Overridable Property RXV_PS_BIAS As UShort
        Get
            If IoInterface.IsOpen Then Read_RXV_PS_VGA()
            NotifyPropertyRead("RXV_PS_BIAS")
            Return pvt_RXV_PS_BIAS
        End Get
        Set(ByVal value As UShort)
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then Read_RXV_PS_VGA()
            pvt_RXV_PS_BIAS = value
            If IoInterface.IsOpen Then Write_RXV_PS_VGA()
            NotifyPropertyChanged("RXV_PS_BIAS")
        End Set
    End Property
    ''' <summary>
    ''' RSV_RXV_SPARE1 is the only property here that goes through Read_RXV_SPARE1 and
    ''' Write_RXV_SPARE1, so its write sends no other field shown here.
    ''' </summary>
    Public Overridable Property RSV_RXV_SPARE1 As UShort
        Get
            If IoInterface.IsOpen Then Read_RXV_SPARE1()
            NotifyPropertyRead("RSV_RXV_SPARE1")
            Return pvt_RSV_RXV_SPARE1
        End Get
        Set(ByVal value As UShort)
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then Read_RXV_SPARE1()
            pvt_RSV_RXV_SPARE1 = value
            If IoInterface.IsOpen Then Write_RXV_SPARE1()
            NotifyPropertyChanged("RSV_RXV_SPARE1")
        End Set
    End Property
    ''' <summary>
    ''' RSV_RXV_SPARE2 likewise has its own Read_/Write_ pair, separate from RSV_RXV_SPARE1.
    ''' </summary>
    Public Overridable Property RSV_RXV_SPARE2 As UShort
        Get
            If IoInterface.IsOpen Then Read_RXV_SPARE2()
            NotifyPropertyRead("RSV_RXV_SPARE2")
            Return pvt_RSV_RXV_SPARE2
        End Get
        Set(ByVal value As UShort)
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then Read_RXV_SPARE2()
            pvt_RSV_RXV_SPARE2 = value
            If IoInterface.IsOpen Then Write_RXV_SPARE2()
            NotifyPropertyChanged("RSV_RXV_SPARE2")
        End Set
    End Property
    ''' <summary>
    ''' This property opens the TXV_PA group of seven, which runs through TXV_PA_BIAS and shares
    ''' Read_TXV_PA and Write_TXV_PA. For example, setting TXV_PA_FB to 3 with READ_MODIFY_WRITE on
    ''' and the interface open calls Read_TXV_PA, stores 3, calls Write_TXV_PA and then notifies.
    ''' </summary>
    Public Overridable Property RSV_TXV_PA As UShort
        Get
            If IoInterface.IsOpen Then Read_TXV_PA()
            NotifyPropertyRead("RSV_TXV_PA")
            Return pvt_RSV_TXV_PA
        End Get
        Set(ByVal value As UShort)
            ' The refresh happens before the assignment for the reason given for the RXV setters:
            ' the new value must be the last thing placed in the backing field before Write_TXV_PA
            ' runs.
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then Read_TXV_PA()
            pvt_RSV_TXV_PA = value
            If IoInterface.IsOpen Then Write_TXV_PA()
            NotifyPropertyChanged("RSV_TXV_PA")
        End Set
    End Property
    ''' <summary>
    ''' The setter stores the UShort as given, across the full range 0 to 65535, with no range check
    ''' or masking in this accessor.
    ''' </summary>
    Public Overridable Property TXV_PA_FB As UShort
        Get
            If IoInterface.IsOpen Then Read_TXV_PA()
            NotifyPropertyRead("TXV_PA_FB")
            Return pvt_TXV_PA_FB
        End Get
        Set(ByVal value As UShort)
            ' Without READ_MODIFY_WRITE, Write_TXV_PA goes out with whatever the other six TXV_PA
            ' backing fields last held.
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then Read_TXV_PA()
            pvt_TXV_PA_FB = value
            If IoInterface.IsOpen Then Write_TXV_PA()
            NotifyPropertyChanged("TXV_PA_FB")
        End Set
    End Property
    ''' <summary>
    ''' Belongs to the TXV_PA group, so it is refreshed and written with the other six TXV_PA
    ''' properties.
    ''' </summary>
    Public Overridable Property TXV_PA_BIASR As UShort
        Get
            If IoInterface.IsOpen Then Read_TXV_PA()
            NotifyPropertyRead("TXV_PA_BIASR")
            Return pvt_TXV_PA_BIASR
        End Get
        Set(ByVal value As UShort)
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then Read_TXV_PA()
            pvt_TXV_PA_BIASR = value
            If IoInterface.IsOpen Then Write_TXV_PA()
            NotifyPropertyChanged("TXV_PA_BIASR")
        End Set
    End Property
    ''' <summary>
    ''' TXV_PA group member; it follows the same read, assign, write, notify order.
    ''' </summary>
    Public Overridable Property TXV_PA_CASCCAP As UShort
        Get
            If IoInterface.IsOpen Then Read_TXV_PA()
            NotifyPropertyRead("TXV_PA_CASCCAP")
            Return pvt_TXV_PA_CASCCAP
        End Get
        Set(ByVal value As UShort)
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then Read_TXV_PA()
            pvt_TXV_PA_CASCCAP = value
            If IoInterface.IsOpen Then Write_TXV_PA()
            NotifyPropertyChanged("TXV_PA_CASCCAP")
        End Set
    End Property
    ''' <summary>
    ''' TXV_PA group member; each set issues at most one Read_TXV_PA call and one Write_TXV_PA call.
    ''' </summary>
    Public Overridable Property TXV_PA_BG As UShort
        Get
            If IoInterface.IsOpen Then Read_TXV_PA()
            NotifyPropertyRead("TXV_PA_BG")
            Return pvt_TXV_PA_BG
        End Get
        Set(ByVal value As UShort)
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then Read_TXV_PA()
            pvt_TXV_PA_BG = value
            If IoInterface.IsOpen Then Write_TXV_PA()
            NotifyPropertyChanged("TXV_PA_BG")
        End Set
    End Property
    ''' <summary>
    ''' TXV_PA group member, distinct from TXV_DA_CASCBIAS, which belongs to the TXV_DRV group.
    ''' </summary>
    Public Overridable Property TXV_PA_CASCBIAS As UShort
        Get
            If IoInterface.IsOpen Then Read_TXV_PA()
            NotifyPropertyRead("TXV_PA_CASCBIAS")
            Return pvt_TXV_PA_CASCBIAS
        End Get
        Set(ByVal value As UShort)
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then Read_TXV_PA()
            pvt_TXV_PA_CASCBIAS = value
            If IoInterface.IsOpen Then Write_TXV_PA()
            NotifyPropertyChanged("TXV_PA_CASCBIAS")
        End Set
    End Property
    ''' <summary>
    ''' This is the last TXV_PA group member. Reading all seven TXV_PA properties in turn with the
    ''' interface open calls Read_TXV_PA seven times.
    ''' </summary>
    Public Overridable Property TXV_PA_BIAS As UShort
        Get
            If IoInterface.IsOpen Then Read_TXV_PA()
            NotifyPropertyRead("TXV_PA_BIAS")
            Return pvt_TXV_PA_BIAS
        End Get
        Set(ByVal value As UShort)
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then Read_TXV_PA()
            pvt_TXV_PA_BIAS = value
            If IoInterface.IsOpen Then Write_TXV_PA()
            NotifyPropertyChanged("TXV_PA_BIAS")
        End Set
    End Property
    ''' <summary>
    ''' This property opens the TXV_DRV group of seven, which runs through TXV_DA_BIAS and shares
    ''' Read_TXV_DRV and Write_TXV_DRV. Apart from that pair, the accessors match the TXV_PA ones.
    ''' </summary>
    Public Overridable Property RSV_TXV_DRV As UShort
        Get
            If IoInterface.IsOpen Then Read_TXV_DRV()
            NotifyPropertyRead("RSV_TXV_DRV")
            Return pvt_RSV_TXV_DRV
        End Get
        Set(ByVal value As UShort)
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then Read_TXV_DRV()
            pvt_RSV_TXV_DRV = value
            If IoInterface.IsOpen Then Write_TXV_DRV()
            NotifyPropertyChanged("RSV_TXV_DRV")
        End Set
    End Property
    ''' <summary>
    ''' TXV_DRV group member; setting it also sends the six other TXV_DRV backing fields.
    ''' </summary>
    Public Overridable Property TXV_DA_INPUTRTUNE As UShort
        Get
            If IoInterface.IsOpen Then Read_TXV_DRV()
            NotifyPropertyRead("TXV_DA_INPUTRTUNE")
            Return pvt_TXV_DA_INPUTRTUNE
        End Get
        Set(ByVal value As UShort)
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then Read_TXV_DRV()
            pvt_TXV_DA_INPUTRTUNE = value
            If IoInterface.IsOpen Then Write_TXV_DRV()
            NotifyPropertyChanged("TXV_DA_INPUTRTUNE")
        End Set
    End Property
    ''' <summary>
    ''' TXV_DRV group member with the general accessor pattern.
    ''' </summary>
    Public Overridable Property TXV_DA_INTERCTUNE As UShort
        Get
            If IoInterface.IsOpen Then Read_TXV_DRV()
            NotifyPropertyRead("TXV_DA_INTERCTUNE")
            Return pvt_TXV_DA_INTERCTUNE
        End Get
        Set(ByVal value As UShort)
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then Read_TXV_DRV()
            pvt_TXV_DA_INTERCTUNE = value
            If IoInterface.IsOpen Then Write_TXV_DRV()
            NotifyPropertyChanged("TXV_DA_INTERCTUNE")
        End Set
    End Property
    ''' <summary>
    ''' TXV_DRV group member. It is a separate field from TXV_DA_INPUTRTUNE even though both belong
    ''' to the same group.
    ''' </summary>
    Public Overridable Property TXV_DA_INPUTCTUNE As UShort
        Get
            If IoInterface.IsOpen Then Read_TXV_DRV()
            NotifyPropertyRead("TXV_DA_INPUTCTUNE")
            Return pvt_TXV_DA_INPUTCTUNE
        End Get
        Set(ByVal value As UShort)
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then Read_TXV_DRV()
            pvt_TXV_DA_INPUTCTUNE = value
            If IoInterface.IsOpen Then Write_TXV_DRV()
            NotifyPropertyChanged("TXV_DA_INPUTCTUNE")
        End Set
    End Property
    ''' <summary>
    ''' TXV_DRV group member. Note that TXV_DA_PT is not the same field as TXV_PS_PT or TXV_VGA1_PT,
    ''' which belong to the TXV_PS_VGA group.
    ''' </summary>
    Public Overridable Property TXV_DA_PT As UShort
        Get
            If IoInterface.IsOpen Then Read_TXV_DRV()
            NotifyPropertyRead("TXV_DA_PT")
            Return pvt_TXV_DA_PT
        End Get
        Set(ByVal value As UShort)
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then Read_TXV_DRV()
            pvt_TXV_DA_PT = value
            If IoInterface.IsOpen Then Write_TXV_DRV()
            NotifyPropertyChanged("TXV_DA_PT")
        End Set
    End Property
    ''' <summary>
    ''' TXV_DRV group member, separate from TXV_PA_CASCBIAS.
    ''' </summary>
    Public Overridable Property TXV_DA_CASCBIAS As UShort
        Get
            If IoInterface.IsOpen Then Read_TXV_DRV()
            NotifyPropertyRead("TXV_DA_CASCBIAS")
            Return pvt_TXV_DA_CASCBIAS
        End Get
        Set(ByVal value As UShort)
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then Read_TXV_DRV()
            pvt_TXV_DA_CASCBIAS = value
            If IoInterface.IsOpen Then Write_TXV_DRV()
            NotifyPropertyChanged("TXV_DA_CASCBIAS")
        End Set
    End Property
    ''' <summary>
    ''' This is the last TXV_DRV group member. Each set issues at most one Read_TXV_DRV call and one
    ''' Write_TXV_DRV call.
    ''' </summary>
    Public Overridable Property TXV_DA_BIAS As UShort
        Get
            If IoInterface.IsOpen Then Read_TXV_DRV()
            NotifyPropertyRead("TXV_DA_BIAS")
            Return pvt_TXV_DA_BIAS
        End Get
        Set(ByVal value As UShort)
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then Read_TXV_DRV()
            pvt_TXV_DA_BIAS = value
            If IoInterface.IsOpen Then Write_TXV_DRV()
            NotifyPropertyChanged("TXV_DA_BIAS")
        End Set
    End Property
    ''' <summary>
    ''' This property opens the TXV_PS_VGA group of eight, which runs through TXV_VGA1_BIAS and
    ''' shares Read_TXV_PS_VGA and Write_TXV_PS_VGA. TXV_GAIN_CORR and TXV_PHASE_CORR are declared
    ''' between these members but do not belong to the group.
    ''' </summary>
    Public Overridable Property RSV_TXV_PS_VGA As UShort
        Get
            If IoInterface.IsOpen Then Read_TXV_PS_VGA()
            NotifyPropertyRead("RSV_TXV_PS_VGA")
            Return pvt_RSV_TXV_PS_VGA
        End Get
        Set(ByVal value As UShort)
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then Read_TXV_PS_VGA()
            pvt_RSV_TXV_PS_VGA = value
            If IoInterface.IsOpen Then Write_TXV_PS_VGA()
            NotifyPropertyChanged("RSV_TXV_PS_VGA")
        End Set
    End Property
    ''' <summary>
    ''' TXV_GAIN_CORR mirrors RXV_GAIN_CORR but goes through Read_TXV_SET and Write_TXV_SET, which
    ''' it shares with TXV_PHASE_CORR.
    ''' </summary>
    Public Overridable Property TXV_GAIN_CORR As UShort
        Get
            ' Refreshes with Read_TXV_SET(1) only, while the setter writes indices 1 through 4.
            If IoInterface.IsOpen Then Read_TXV_SET(1)
            NotifyPropertyRead("TXV_GAIN_CORR")
            Return pvt_TXV_GAIN_CORR
        End Get
        Set(ByVal value As UShort)
            ' As with the RXV_SET setters, this read-back depends on READ_MODIFY_WRITE alone and
            ' runs even when the interface is closed.
            If READ_MODIFY_WRITE Then Read_TXV_SET(1)
            pvt_TXV_GAIN_CORR = value
            ' The notification comes before the four writes, so handlers run before any
            ' Write_TXV_SET call is made.
            NotifyPropertyChanged("TXV_GAIN_CORR")
            If IoInterface.IsOpen Then
                ' Four Write_TXV_SET calls in the order 1, 2, 3, 4 for every assignment made while
                ' the interface is open.
                Write_TXV_SET(1)
                Write_TXV_SET(2)
                Write_TXV_SET(3)
                Write_TXV_SET(4)
            End If
        End Set
    End Property
    ''' <summary>
    ''' Follows the same pattern as TXV_GAIN_CORR, using the same Read_TXV_SET(1) refresh and four
    ''' writes.
    ''' </summary>
    Public Overridable Property TXV_PHASE_CORR As UShort
        Get
            If IoInterface.IsOpen Then Read_TXV_SET(1)
            NotifyPropertyRead("TXV_PHASE_CORR")
            Return pvt_TXV_PHASE_CORR
        End Get
        Set(ByVal value As UShort)
            If READ_MODIFY_WRITE Then Read_TXV_SET(1)
            pvt_TXV_PHASE_CORR = value
            NotifyPropertyChanged("TXV_PHASE_CORR")
            If IoInterface.IsOpen Then
                Write_TXV_SET(1)
                Write_TXV_SET(2)
                Write_TXV_SET(3)
                Write_TXV_SET(4)
            End If
        End Set
    End Property
    ''' <summary>
    ''' Rejoins the TXV_PS_VGA group. From here through TXV_VGA1_BIAS, the setters notify after the
    ''' write.
    ''' </summary>
    Public Overridable Property TXV_PS_CORR As UShort
        Get
            If IoInterface.IsOpen Then Read_TXV_PS_VGA()
            NotifyPropertyRead("TXV_PS_CORR")
            Return pvt_TXV_PS_CORR
        End Get
        Set(ByVal value As UShort)
            ' The optional read-back needs both READ_MODIFY_WRITE and an open interface, in
            ' contrast to the TXV_SET setters just above.
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then Read_TXV_PS_VGA()
            pvt_TXV_PS_CORR = value
            If IoInterface.IsOpen Then Write_TXV_PS_VGA()
            NotifyPropertyChanged("TXV_PS_CORR")
        End Set
    End Property
    ''' <summary>
    ''' TXV_PS_VGA group member; setting it resends all eight TXV_PS_VGA fields through one
    ''' Write_TXV_PS_VGA call.
    ''' </summary>
    Public Overridable Property TXV_PS_PT As UShort
        Get
            If IoInterface.IsOpen Then Read_TXV_PS_VGA()
            NotifyPropertyRead("TXV_PS_PT")
            Return pvt_TXV_PS_PT
        End Get
        Set(ByVal value As UShort)
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then Read_TXV_PS_VGA()
            pvt_TXV_PS_PT = value
            If IoInterface.IsOpen Then Write_TXV_PS_VGA()
            NotifyPropertyChanged("TXV_PS_PT")
        End Set
    End Property
    ''' <summary>
    ''' TXV_PS_VGA group member with the general accessor pattern.
    ''' </summary>
    Public Overridable Property TXV_PS_BIAS As UShort
        Get
            If IoInterface.IsOpen Then Read_TXV_PS_VGA()
            NotifyPropertyRead("TXV_PS_BIAS")
            Return pvt_TXV_PS_BIAS
        End Get
        Set(ByVal value As UShort)
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then Read_TXV_PS_VGA()
            pvt_TXV_PS_BIAS = value
            If IoInterface.IsOpen Then Write_TXV_PS_VGA()
            NotifyPropertyChanged("TXV_PS_BIAS")
        End Set
    End Property
    ''' <summary>
    ''' TXV_PS_VGA group member. The VGA2 properties are declared before the VGA1 ones, but
    ''' declaration order has no effect on when they are read or written.
    ''' </summary>
    Public Overridable Property TXV_VGA2_PT As UShort
        Get
            If IoInterface.IsOpen Then Read_TXV_PS_VGA()
            NotifyPropertyRead("TXV_VGA2_PT")
            Return pvt_TXV_VGA2_PT
        End Get
        Set(ByVal value As UShort)
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then Read_TXV_PS_VGA()
            pvt_TXV_VGA2_PT = value
            If IoInterface.IsOpen Then Write_TXV_PS_VGA()
            NotifyPropertyChanged("TXV_VGA2_PT")
        End Set
    End Property
    ''' <summary>
    ''' TXV_PS_VGA group member with the general accessor pattern.
    ''' </summary>
    Public Overridable Property TXV_VGA2_BIAS As UShort
        Get
            If IoInterface.IsOpen Then Read_TXV_PS_VGA()
            NotifyPropertyRead("TXV_VGA2_BIAS")
            Return pvt_TXV_VGA2_BIAS
        End Get
        Set(ByVal value As UShort)
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then Read_TXV_PS_VGA()
            pvt_TXV_VGA2_BIAS = value
            If IoInterface.IsOpen Then Write_TXV_PS_VGA()
            NotifyPropertyChanged("TXV_VGA2_BIAS")
        End Set
    End Property
    ''' <summary>
    ''' TXV_PS_VGA group member with the general accessor pattern.
    ''' </summary>
    Public Overridable Property TXV_VGA1_PT As UShort
        Get
            If IoInterface.IsOpen Then Read_TXV_PS_VGA()
            NotifyPropertyRead("TXV_VGA1_PT")
            Return pvt_TXV_VGA1_PT
        End Get
        Set(ByVal value As UShort)
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then Read_TXV_PS_VGA()
            pvt_TXV_VGA1_PT = value
            If IoInterface.IsOpen Then Write_TXV_PS_VGA()
            NotifyPropertyChanged("TXV_VGA1_PT")
        End Set
    End Property
    ''' <summary>
    ''' This is the last TXV_PS_VGA group member. Reading all eight with the interface open calls
    ''' Read_TXV_PS_VGA eight times.
    ''' </summary>
    Public Overridable Property TXV_VGA1_BIAS As UShort
        Get
            If IoInterface.IsOpen Then Read_TXV_PS_VGA()
            NotifyPropertyRead("TXV_VGA1_BIAS")
            Return pvt_TXV_VGA1_BIAS
        End Get
        Set(ByVal value As UShort)
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then Read_TXV_PS_VGA()
            pvt_TXV_VGA1_BIAS = value
            If IoInterface.IsOpen Then Write_TXV_PS_VGA()
            NotifyPropertyChanged("TXV_VGA1_BIAS")
        End Set
    End Property
    ''' <summary>
    ''' RSV_TXV_SPARE1 has its own Read_TXV_SPARE1 and Write_TXV_SPARE1 pair, with no other field
    ''' here sharing it.
    ''' </summary>
    Public Overridable Property RSV_TXV_SPARE1 As UShort
        Get
            If IoInterface.IsOpen Then Read_TXV_SPARE1()
            NotifyPropertyRead("RSV_TXV_SPARE1")
            Return pvt_RSV_TXV_SPARE1
        End Get
        Set(ByVal value As UShort)
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then Read_TXV_SPARE1()
            pvt_RSV_TXV_SPARE1 = value
            If IoInterface.IsOpen Then Write_TXV_SPARE1()
            NotifyPropertyChanged("RSV_TXV_SPARE1")
        End Set
    End Property
    ''' <summary>
    ''' RSV_TXV_SPARE2 likewise stands alone behind Read_TXV_SPARE2 and Write_TXV_SPARE2.
    ''' </summary>
    Public Overridable Property RSV_TXV_SPARE2 As UShort
        Get
            If IoInterface.IsOpen Then Read_TXV_SPARE2()
            NotifyPropertyRead("RSV_TXV_SPARE2")
            Return pvt_RSV_TXV_SPARE2
        End Get
        Set(ByVal value As UShort)
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then Read_TXV_SPARE2()
            pvt_RSV_TXV_SPARE2 = value
            If IoInterface.IsOpen Then Write_TXV_SPARE2()
            NotifyPropertyChanged("RSV_TXV_SPARE2")
        End Set
    End Property
    ''' <summary>
    ''' This property opens the PDETV group of five, which runs through SW_BIAS_V and shares
    ''' Read_PDETV and Write_PDETV.
    ''' </summary>
    Public Overridable Property RSV_PDETV As UShort
        Get
            If IoInterface.IsOpen Then Read_PDETV()
            NotifyPropertyRead("RSV_PDETV")
            Return pvt_RSV_PDETV
        End Get
        Set(ByVal value As UShort)
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then Read_PDETV()
            pvt_RSV_PDETV = value
            If IoInterface.IsOpen Then Write_PDETV()
            NotifyPropertyChanged("RSV_PDETV")
        End Set
    End Property
    ''' <summary>
    ''' PDETV group member; setting it also sends the four other PDETV backing fields.
    ''' </summary>
    Public Overridable Property PDETV_ATEST As UShort
        Get
            If IoInterface.IsOpen Then Read_PDETV()
            NotifyPropertyRead("PDETV_ATEST")
            Return pvt_PDETV_ATEST
        End Get
        Set(ByVal value As UShort)
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then Read_PDETV()
            pvt_PDETV_ATEST = value
            If IoInterface.IsOpen Then Write_PDETV()
            NotifyPropertyChanged("PDETV_ATEST")
        End Set
    End Property
    ''' <summary>
    ''' PDETV group member. The setter accepts any UShort and applies no range limit here.
    ''' </summary>
    Public Overridable Property PDETV_RANGE As UShort
        Get
            If IoInterface.IsOpen Then Read_PDETV()
            NotifyPropertyRead("PDETV_RANGE")
            Return pvt_PDETV_RANGE
        End Get
        Set(ByVal value As UShort)
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then Read_PDETV()
            pvt_PDETV_RANGE = value
            If IoInterface.IsOpen Then Write_PDETV()
            NotifyPropertyChanged("PDETV_RANGE")
        End Set
    End Property
    ''' <summary>
    ''' PDETV group member with the general accessor pattern.
    ''' </summary>
    Public Overridable Property PDETV_AMPEN As UShort
        Get
            If IoInterface.IsOpen Then Read_PDETV()
            NotifyPropertyRead("PDETV_AMPEN")
            Return pvt_PDETV_AMPEN
        End Get
        Set(ByVal value As UShort)
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then Read_PDETV()
            pvt_PDETV_AMPEN = value
            If IoInterface.IsOpen Then Write_PDETV()
            NotifyPropertyChanged("PDETV_AMPEN")
        End Set
    End Property
    ''' <summary>
    ''' Despite its name, SW_BIAS_V is read and written through Read_PDETV and Write_PDETV, so it
    ''' moves together with the PDETV fields.
    ''' </summary>
    Public Overridable Property SW_BIAS_V As UShort
        Get
            If IoInterface.IsOpen Then Read_PDETV()
            NotifyPropertyRead("SW_BIAS_V")
            Return pvt_SW_BIAS_V
        End Get
        Set(ByVal value As UShort)
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then Read_PDETV()
            pvt_SW_BIAS_V = value
            If IoInterface.IsOpen Then Write_PDETV()
            NotifyPropertyChanged("SW_BIAS_V")
        End Set
    End Property
    ''' <summary>
    ''' This property opens the ENH group of eleven, which runs through RXH_VGA_EN and shares
    ''' Read_ENH and Write_ENH. It mixes TXH and RXH enable fields, so changing any one of them
    ''' resends all eleven.
    ''' </summary>
    Public Overridable Property RSV_ENH_15_13 As UShort
        Get
            If IoInterface.IsOpen Then Read_ENH()
            NotifyPropertyRead("RSV_ENH_15_13")
            Return pvt_RSV_ENH_15_13
        End Get
        Set(ByVal value As UShort)
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then Read_ENH()
            pvt_RSV_ENH_15_13 = value
            If IoInterface.IsOpen Then Write_ENH()
            NotifyPropertyChanged("RSV_ENH_15_13")
        End Set
    End Property
    ''' <summary>
    ''' ENH group member. For example, setting TXH_PA_EN with READ_MODIFY_WRITE on and the interface
    ''' open issues one Read_ENH call, then one Write_ENH call, then the notification.
    ''' </summary>
    Public Overridable Property TXH_PA_EN As UShort
        Get
            If IoInterface.IsOpen Then Read_ENH()
            NotifyPropertyRead("TXH_PA_EN")
            Return pvt_TXH_PA_EN
        End Get
        Set(ByVal value As UShort)
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then Read_ENH()
            pvt_TXH_PA_EN = value
            If IoInterface.IsOpen Then Write_ENH()
            NotifyPropertyChanged("TXH_PA_EN")
        End Set
    End Property
    ''' <summary>
    ''' ENH group member with the general accessor pattern.
    ''' </summary>
    Public Overridable Property TXH_DA_EN As UShort
        Get
            If IoInterface.IsOpen Then Read_ENH()
            NotifyPropertyRead("TXH_DA_EN")
            Return pvt_TXH_DA_EN
        End Get
        Set(ByVal value As UShort)
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then Read_ENH()
            pvt_TXH_DA_EN = value
            If IoInterface.IsOpen Then Write_ENH()
            NotifyPropertyChanged("TXH_DA_EN")
        End Set
    End Property
    ''' <summary>
    ''' ENH group member, separate from RXH_PS_EN although both live in the ENH group.
    ''' </summary>
    Public Overridable Property TXH_PS_EN As UShort
        Get
            If IoInterface.IsOpen Then Read_ENH()
            NotifyPropertyRead("TXH_PS_EN")
            Return pvt_TXH_PS_EN
        End Get
        Set(ByVal value As UShort)
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then Read_ENH()
            pvt_TXH_PS_EN = value
            If IoInterface.IsOpen Then Write_ENH()
            NotifyPropertyChanged("TXH_PS_EN")
        End Set
    End Property
    ''' <summary>
    ''' ENH group member with the general accessor pattern.
    ''' </summary>
    Public Overridable Property TXH_VGA2_EN As UShort
        Get
            If IoInterface.IsOpen Then Read_ENH()
            NotifyPropertyRead("TXH_VGA2_EN")
            Return pvt_TXH_VGA2_EN
        End Get
        Set(ByVal value As UShort)
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then Read_ENH()
            pvt_TXH_VGA2_EN = value
            If IoInterface.IsOpen Then Write_ENH()
            NotifyPropertyChanged("TXH_VGA2_EN")
        End Set
    End Property
    ''' <summary>
    ''' ENH group member with the general accessor pattern.
    ''' </summary>
    Public Overridable Property TXH_VGA1_EN As UShort
        Get
            If IoInterface.IsOpen Then Read_ENH()
            NotifyPropertyRead("TXH_VGA1_EN")
            Return pvt_TXH_VGA1_EN
        End Get
        Set(ByVal value As UShort)
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then Read_ENH()
            pvt_TXH_VGA1_EN = value
            If IoInterface.IsOpen Then Write_ENH()
            NotifyPropertyChanged("TXH_VGA1_EN")
        End Set
    End Property
    ''' <summary>
    ''' ENH group member; it is written along with the other ENH fields whenever any of them is set.
    ''' </summary>
    Public Overridable Property RSV_ENH_7_4 As UShort
        Get
            If IoInterface.IsOpen Then Read_ENH()
            NotifyPropertyRead("RSV_ENH_7_4")
            Return pvt_RSV_ENH_7_4
        End Get
        Set(ByVal value As UShort)
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then Read_ENH()
            pvt_RSV_ENH_7_4 = value
            If IoInterface.IsOpen Then Write_ENH()
            NotifyPropertyChanged("RSV_ENH_7_4")
        End Set
    End Property
    ''' <summary>
    ''' From here through RXH_VGA_EN, the RXH enable fields still go through Read_ENH and Write_ENH
    ''' rather than Read_RXH_LNA.
    ''' </summary>
    Public Overridable Property RXH_LNA1_EN As UShort
        Get
            If IoInterface.IsOpen Then Read_ENH()
            NotifyPropertyRead("RXH_LNA1_EN")
            Return pvt_RXH_LNA1_EN
        End Get
        Set(ByVal value As UShort)
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then Read_ENH()
            pvt_RXH_LNA1_EN = value
            If IoInterface.IsOpen Then Write_ENH()
            NotifyPropertyChanged("RXH_LNA1_EN")
        End Set
    End Property
    ''' <summary>
    ''' ENH group member, distinct from RXH_LNA2_PT, which belongs to the RXH_LNA group.
    ''' </summary>
    Public Overridable Property RXH_LNA2_EN As UShort
        Get
            If IoInterface.IsOpen Then Read_ENH()
            NotifyPropertyRead("RXH_LNA2_EN")
            Return pvt_RXH_LNA2_EN
        End Get
        Set(ByVal value As UShort)
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then Read_ENH()
            pvt_RXH_LNA2_EN = value
            If IoInterface.IsOpen Then Write_ENH()
            NotifyPropertyChanged("RXH_LNA2_EN")
        End Set
    End Property
    ''' <summary>
    ''' ENH group member with the general accessor pattern.
    ''' </summary>
    Public Overridable Property RXH_PS_EN As UShort
        Get
            If IoInterface.IsOpen Then Read_ENH()
            NotifyPropertyRead("RXH_PS_EN")
            Return pvt_RXH_PS_EN
        End Get
        Set(ByVal value As UShort)
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then Read_ENH()
            pvt_RXH_PS_EN = value
            If IoInterface.IsOpen Then Write_ENH()
            NotifyPropertyChanged("RXH_PS_EN")
        End Set
    End Property
    ''' <summary>
    ''' This is the last ENH group member. Reading all eleven in turn with the interface open calls
    ''' Read_ENH eleven times.
    ''' </summary>
    Public Overridable Property RXH_VGA_EN As UShort
        Get
            If IoInterface.IsOpen Then Read_ENH()
            NotifyPropertyRead("RXH_VGA_EN")
            Return pvt_RXH_VGA_EN
        End Get
        Set(ByVal value As UShort)
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then Read_ENH()
            pvt_RXH_VGA_EN = value
            If IoInterface.IsOpen Then Write_ENH()
            NotifyPropertyChanged("RXH_VGA_EN")
        End Set
    End Property
    ''' <summary>
    ''' RSV_RXH_LNA and RXH_LNA2_PT form a two-member group behind Read_RXH_LNA and Write_RXH_LNA.
    ''' </summary>
    Public Overridable Property RSV_RXH_LNA As UShort
        Get
            If IoInterface.IsOpen Then Read_RXH_LNA()
            NotifyPropertyRead("RSV_RXH_LNA")
            Return pvt_RSV_RXH_LNA
        End Get
        Set(ByVal value As UShort)
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then Read_RXH_LNA()
            pvt_RSV_RXH_LNA = value
            If IoInterface.IsOpen Then Write_RXH_LNA()
            NotifyPropertyChanged("RSV_RXH_LNA")
        End Set
    End Property
    ''' <summary>
    ''' Setting RXH_LNA2_PT also resends RSV_RXH_LNA from its backing field, refreshed first only
    ''' when READ_MODIFY_WRITE is on and the interface is open.
    ''' </summary>
    Public Overridable Property RXH_LNA2_PT As UShort
        Get
            If IoInterface.IsOpen Then Read_RXH_LNA()
            NotifyPropertyRead("RXH_LNA2_PT")
            Return pvt_RXH_LNA2_PT
        End Get
        Set(ByVal value As UShort)
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then Read_RXH_LNA()
            pvt_RXH_LNA2_PT = value
            If IoInterface.IsOpen Then Write_RXH_LNA()
            NotifyPropertyChanged("RXH_LNA2_PT")
        End Set
    End Property
#End Region

End Class
