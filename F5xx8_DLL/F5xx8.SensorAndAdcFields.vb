Option Strict Off
Option Explicit On

Imports System.ComponentModel

Partial Public Class F5xx8
    Implements INotifyPropertyChanged

#Region " ================================================ CHIP FUNCTIONS ================================================ "

#Region " --- FE_VTX_EN ---"

    ''' <summary>
    ''' Every property in this file follows the same steps as this one. A get does an optional read,
    ''' then a read notification, then returns the cached field. A set does an optional read when
    ''' READ_MODIFY_WRITE is on, stores the value, does a write, then raises a change notification.
    ''' Hardware access happens only while IoInterface.IsOpen is true.
    ''' </summary>
    Public Overridable Property VTX4_PDET_EN() As UShort
        Get
            ' Every get performs a fresh read of the whole register while the link is open, so
            ' reading VTX1 to VTX4 in a row costs four reads of the same register. With the link
            ' closed, the last cached value is returned: the most recent value set or read through
            ' this object.
            If IoInterface.IsOpen Then Read_SENS_EN()
            ' The read notification fires on every get, including when the link is closed and no
            ' hardware access took place, so listeners cannot use it to tell a hardware read from
            ' a cached return.
            NotifyPropertyRead("VTX4_PDET_EN")
            ' The returned value is the cached field as it stands after the optional read. No
            ' further check of the link state is made between the read and this return.
            Return pvt_VTX4_PDET_EN
        End Get

        Set(ByVal Value As UShort)
            ' When READ_MODIFY_WRITE is set, the register is read before the new value is stored,
            ' and the order matters. The getter shows that Read_SENS_EN is what refreshes the
            ' backing fields, so a read placed after the assignment would replace the value just
            ' given with whatever the hardware held. VB's And does not short-circuit, so
            ' IoInterface.IsOpen is evaluated even when READ_MODIFY_WRITE is off.
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then Read_SENS_EN()

            ' No range check happens here: any UShort from 0 to 65535 is stored as given. With
            ' READ_MODIFY_WRITE off or the link closed, no read precedes this step, so the backing
            ' fields of the other SENS_EN fields keep whatever was last cached in this object.
            pvt_VTX4_PDET_EN = value

            ' If Write_SENS_EN throws, the new value is already cached in pvt_VTX4_PDET_EN but the
            ' change notification below is skipped. Listeners then have not been told of a value
            ' the property already returns when the link is closed.
            If IoInterface.IsOpen Then Write_SENS_EN()
            ' The change notification is raised on every set, whether or not the value differs
            ' from the previous one and whether or not the link was open. With the link closed,
            ' the only effect of a set is on the cached field and on listeners. The string must
            ' match the property name exactly, since INotifyPropertyChanged listeners match on it;
            ' renaming the property means changing this literal too.
            NotifyPropertyChanged("VTX4_PDET_EN")
        End Set
    End Property

    ''' <summary>
    ''' Because the property is Overridable, a derived class can replace the get or the set, and the
    ''' override then decides whether the register read, the write and the notifications still
    ''' happen. The steps described for VTX4_PDET_EN hold only for the code in this class.
    ''' </summary>
    Public Overridable Property VTX3_PDET_EN() As UShort
        Get
            ' The read comes before NotifyPropertyRead. If Read_SENS_EN throws, the exception
            ' reaches the caller, no read notification is raised and the cached value is not
            ' returned either.
            If IoInterface.IsOpen Then Read_SENS_EN()
            NotifyPropertyRead("VTX3_PDET_EN")
            Return pvt_VTX3_PDET_EN
        End Get

        Set(ByVal Value As UShort)
            ' If this read throws, the assignment below never runs. The field keeps its old value,
            ' no write is attempted and no change notification is raised, so a failed set leaves
            ' no trace in this object.
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then Read_SENS_EN()

            ' VB identifiers are case-insensitive, so the lower-case value here is the setter's
            ' Value parameter.
            pvt_VTX3_PDET_EN = value

            ' Write_SENS_EN takes no argument, so the new setting can only reach it through the
            ' field assigned just above. Calling the write before that assignment would send the
            ' previous pvt_VTX3_PDET_EN instead.
            If IoInterface.IsOpen Then Write_SENS_EN()
            ' Setting VTX3_PDET_EN to 1 with READ_MODIFY_WRITE on and the link open runs read,
            ' store 1, write, notify, which is two register accesses and one event. With the link
            ' closed, the same call only stores 1 and notifies.
            NotifyPropertyChanged("VTX3_PDET_EN")
        End Set
    End Property

    ''' <summary>
    ''' Setting VTX1 to VTX4 once each with READ_MODIFY_WRITE on and the link open costs four reads,
    ''' four writes and four change notifications, because each setter handles the shared register
    ''' on its own.
    ''' </summary>
    Public Overridable Property VTX2_PDET_EN() As UShort
        Get
            If IoInterface.IsOpen Then Read_SENS_EN()
            NotifyPropertyRead("VTX2_PDET_EN")
            Return pvt_VTX2_PDET_EN
        End Get

        Set(ByVal Value As UShort)
            ' With READ_MODIFY_WRITE off and the link open, this setter makes one write and no
            ' read. That halves the register traffic of a set.
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then Read_SENS_EN()

            pvt_VTX2_PDET_EN = value

            If IoInterface.IsOpen Then Write_SENS_EN()
            NotifyPropertyChanged("VTX2_PDET_EN")
        End Set
    End Property

    Public Overridable Property VTX1_PDET_EN() As UShort
        Get
            ' After a set, a get with the link open goes back to Read_SENS_EN. The result is
            ' whatever that read leaves in pvt_VTX1_PDET_EN, not necessarily the value last passed
            ' to the setter.
            If IoInterface.IsOpen Then Read_SENS_EN()
            NotifyPropertyRead("VTX1_PDET_EN")
            Return pvt_VTX1_PDET_EN
        End Get

        Set(ByVal Value As UShort)
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then Read_SENS_EN()

            pvt_VTX1_PDET_EN = value

            ' The write depends only on IoInterface.IsOpen and not on READ_MODIFY_WRITE, so
            ' turning READ_MODIFY_WRITE off removes the read but never the write.
            If IoInterface.IsOpen Then Write_SENS_EN()
            NotifyPropertyChanged("VTX1_PDET_EN")
        End Set
    End Property

#End Region

#Region " --- FE_SENS_CTRL0 ---"

    ''' <summary>
    ''' The seven SENS_CTRL fields from RSV_SENS_CTRL to TSENS_CHOPPER_EN share Read_SENS_CTRL and
    ''' Write_SENS_CTRL. Each set here costs one write, and one read before it when
    ''' READ_MODIFY_WRITE is on, even when several fields are changed in a row.
    ''' </summary>
    Public Overridable Property RSV_SENS_CTRL() As UShort
        Get
            ' RSV_SENS_CTRL has a public setter like the other SENS_CTRL fields, so any UShort a
            ' caller assigns is stored and, with the link open, sent through Write_SENS_CTRL.
            If IoInterface.IsOpen Then Read_SENS_CTRL()
            NotifyPropertyRead("RSV_SENS_CTRL")
            Return pvt_RSV_SENS_CTRL
        End Get

        Set(ByVal Value As UShort)
            ' When PD_BIAS_CTRL and then PD_BIAS_EN are set with READ_MODIFY_WRITE on, the second
            ' setter's read runs after the first setter's write. It therefore starts from the
            ' register as the first write left it.
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then Read_SENS_CTRL()

            pvt_RSV_SENS_CTRL = value

            If IoInterface.IsOpen Then Write_SENS_CTRL()
            NotifyPropertyChanged("RSV_SENS_CTRL")
        End Set
    End Property

    Public Overridable Property PD_BIAS_BUF_PROF() As UShort
        Get
            If IoInterface.IsOpen Then Read_SENS_CTRL()
            NotifyPropertyRead("PD_BIAS_BUF_PROF")
            Return pvt_PD_BIAS_BUF_PROF
        End Get

        Set(ByVal Value As UShort)
            ' The same Read_SENS_CTRL serves this read-before-write and all seven SENS_CTRL
            ' getters.
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then Read_SENS_CTRL()

            pvt_PD_BIAS_BUF_PROF = value

            If IoInterface.IsOpen Then Write_SENS_CTRL()
            NotifyPropertyChanged("PD_BIAS_BUF_PROF")
        End Set
    End Property

    Public Overridable Property PD_BIAS_BUF_CTRL() As UShort
        Get
            If IoInterface.IsOpen Then Read_SENS_CTRL()
            NotifyPropertyRead("PD_BIAS_BUF_CTRL")
            Return pvt_PD_BIAS_BUF_CTRL
        End Get

        Set(ByVal Value As UShort)
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then Read_SENS_CTRL()

            ' Setting PD_BIAS_CTRL to the value it already holds still costs the optional read,
            ' one write and one change notification. No comparison with the old value is made.
            pvt_PD_BIAS_BUF_CTRL = value

            If IoInterface.IsOpen Then Write_SENS_CTRL()
            NotifyPropertyChanged("PD_BIAS_BUF_CTRL")
        End Set
    End Property

    Public Overridable Property PD_BIAS_PROF() As UShort
        Get
            If IoInterface.IsOpen Then Read_SENS_CTRL()
            NotifyPropertyRead("PD_BIAS_PROF")
            Return pvt_PD_BIAS_PROF
        End Get

        Set(ByVal Value As UShort)
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then Read_SENS_CTRL()

            pvt_PD_BIAS_PROF = value

            If IoInterface.IsOpen Then Write_SENS_CTRL()
            NotifyPropertyChanged("PD_BIAS_PROF")
        End Set
    End Property

    Public Overridable Property PD_BIAS_CTRL() As UShort
        Get
            ' The getter does not check READ_MODIFY_WRITE. A get reads the register whenever the
            ' link is open, whatever that flag says.
            If IoInterface.IsOpen Then Read_SENS_CTRL()
            NotifyPropertyRead("PD_BIAS_CTRL")
            Return pvt_PD_BIAS_CTRL
        End Get

        Set(ByVal Value As UShort)
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then Read_SENS_CTRL()

            pvt_PD_BIAS_CTRL = value

            If IoInterface.IsOpen Then Write_SENS_CTRL()
            NotifyPropertyChanged("PD_BIAS_CTRL")
        End Set
    End Property

    Public Overridable Property PD_BIAS_EN() As UShort
        Get
            If IoInterface.IsOpen Then Read_SENS_CTRL()
            NotifyPropertyRead("PD_BIAS_EN")
            Return pvt_PD_BIAS_EN
        End Get

        Set(ByVal Value As UShort)
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then Read_SENS_CTRL()

            pvt_PD_BIAS_EN = value

            ' With the link closed, the new PD_BIAS_EN value lives only in pvt_PD_BIAS_EN. No code
            ' in these properties replays a set made while closed once the link opens.
            If IoInterface.IsOpen Then Write_SENS_CTRL()
            NotifyPropertyChanged("PD_BIAS_EN")
        End Set
    End Property

    Public Overridable Property TSENS_CHOPPER_EN() As UShort
        Get
            If IoInterface.IsOpen Then Read_SENS_CTRL()
            NotifyPropertyRead("TSENS_CHOPPER_EN")
            ' With the link open, TSENSE_CHOPPER_EN returns the value as refreshed by this get's
            ' own Read_SENS_CTRL, not a value cached by an earlier get.
            Return pvt_TSENS_CHOPPER_EN
        End Get

        Set(ByVal Value As UShort)
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then Read_SENS_CTRL()

            pvt_TSENS_CHOPPER_EN = value

            If IoInterface.IsOpen Then Write_SENS_CTRL()
            NotifyPropertyChanged("TSENS_CHOPPER_EN")
        End Set
    End Property

#End Region

#Region " --- TEST_CHIP_ID ---"

    ''' <summary>
    ''' The five chip identity fields have no setter and are all filled by Read_CHIP_ID. Reading
    ''' ID_CLASS, ID_FREQ, BASE_REV, METAL_REV and VARIANTS one after another repeats the same
    ''' register read five times.
    ''' </summary>
    Public Overridable ReadOnly Property ID_CLASS() As UShort
        Get
            ' Having no Set, ID_CLASS cannot be assigned through this property. This getter never
            ' writes pvt_ID_CLASS itself, so with the link closed it returns only what earlier
            ' reads left there.
            If IoInterface.IsOpen Then Read_CHIP_ID()
            NotifyPropertyRead("ID_CLASS")
            Return pvt_ID_CLASS
        End Get
    End Property

    Public Overridable ReadOnly Property ID_FREQ() As UShort
        Get
            ' The five identity fields come from five separate Read_CHIP_ID calls when read one by
            ' one, so they are not taken from a single instant of the register.
            If IoInterface.IsOpen Then Read_CHIP_ID()
            NotifyPropertyRead("ID_FREQ")
            Return pvt_ID_FREQ
        End Get
    End Property

    Public Overridable ReadOnly Property BASE_REV() As UShort
        Get
            ' The read notification for BASE_REV fires after the read and before the return. A
            ' listener that throws there prevents the value from being returned, which holds for
            ' every getter in this class.
            If IoInterface.IsOpen Then Read_CHIP_ID()
            NotifyPropertyRead("BASE_REV")
            Return pvt_BASE_REV
        End Get
    End Property

    Public Overridable ReadOnly Property METAL_REV() As UShort
        Get
            If IoInterface.IsOpen Then Read_CHIP_ID()
            NotifyPropertyRead("METAL_REV")
            Return pvt_METAL_REV
        End Get
    End Property

    Public Overridable ReadOnly Property VARIANTS() As UShort
        Get
            ' With the link open, VARIANTS returns the value refreshed by this get's own
            ' Read_CHIP_ID, like each identity field.
            If IoInterface.IsOpen Then Read_CHIP_ID()
            NotifyPropertyRead("VARIANTS")
            Return pvt_VARIANTS
        End Get
    End Property

#End Region

#Region " --- TEST_BIST ---"

    ''' <summary>
    ''' RSV_BIST, SRAM_DONE and SRAM_ERR have no setter but share Read_BIST with the writable SRAM
    ''' fields below. A set on SRAM_SEL, SRAM_CRC, SRAM_BIST or SRAM_INIT with READ_MODIFY_WRITE on
    ''' therefore also runs the read these three depend on.
    ''' </summary>
    Public Overridable ReadOnly Property RSV_BIST() As UShort
        Get
            ' RSV_BIST can only be read here. A get with the link open still runs the full
            ' Read_BIST, the same read the SRAM setters run under READ_MODIFY_WRITE.
            If IoInterface.IsOpen Then Read_BIST()
            NotifyPropertyRead("RSV_BIST")
            Return pvt_RSV_BIST
        End Get
    End Property

    Public Overridable ReadOnly Property SRAM_DONE() As UShort
        Get
            ' A loop polling SRAM_DONE makes one Read_BIST call and raises one read notification
            ' per pass while the link is open. With the link closed it keeps returning the same
            ' cached value, so the loop would never see a change.
            If IoInterface.IsOpen Then Read_BIST()
            NotifyPropertyRead("SRAM_DONE")
            Return pvt_SRAM_DONE
        End Get
    End Property

    Public Overridable ReadOnly Property SRAM_ERR() As UShort
        Get
            ' SRAM_ERR is read through its own Read_BIST call, separate from the one behind
            ' SRAM_DONE. Reading SRAM_DONE and then SRAM_ERR gives two reads taken at different
            ' times.
            If IoInterface.IsOpen Then Read_BIST()
            NotifyPropertyRead("SRAM_ERR")
            Return pvt_SRAM_ERR
        End Get
    End Property

    ''' <summary>
    ''' SRAM_SEL and the three setters after it all end in Write_BIST. Changing several of them
    ''' costs one write each, plus one read each when READ_MODIFY_WRITE is on, rather than a single
    ''' combined access.
    ''' </summary>
    <System.ComponentModel.DisplayName("SRAM_SEL - SRAM selection MUX")>
    Public Overridable Property SRAM_SEL() As UShort
        Get
            If IoInterface.IsOpen Then Read_BIST()
            NotifyPropertyRead("SRAM_SEL")
            Return pvt_SRAM_SEL
        End Get

        Set(ByVal Value As UShort)
            ' This read-before-write is the same Read_BIST that the SRAM_DONE and SRAM_ERR getters
            ' use, so a SRAM_SEL set with READ_MODIFY_WRITE on also touches the register those
            ' status fields come from.
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then Read_BIST()

            pvt_SRAM_SEL = value

            ' As with each setter, the write is skipped when the link is closed, but the change
            ' notification below still fires for SRAM_SEL.
            If IoInterface.IsOpen Then Write_BIST()
            NotifyPropertyChanged("SRAM_SEL")
        End Set
    End Property

    ''' <summary>
    ''' SRAM_CRC belongs to the BIST register and can be written. CRC_RESULT further down is a
    ''' separate read-only register with its own read routine.
    ''' </summary>
    <System.ComponentModel.DisplayName("SRAM_CRC - Cyclic redundancy check block input selection MUX")>
    Public Overridable Property SRAM_CRC() As UShort
        Get
            If IoInterface.IsOpen Then Read_BIST()
            NotifyPropertyRead("SRAM_CRC")
            Return pvt_SRAM_CRC
        End Get

        Set(ByVal Value As UShort)
            ' With the link open, a SRAM_CRC set always makes one Write_BIST call, plus one
            ' Read_BIST call before it when READ_MODIFY_WRITE is on.
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then Read_BIST()

            pvt_SRAM_CRC = value

            If IoInterface.IsOpen Then Write_BIST()
            NotifyPropertyChanged("SRAM_CRC")
        End Set
    End Property

    ''' <summary>
    ''' DisplayNameAttribute changes only the label that designers such as PropertyGrid show.
    ''' Notifications and bindings still use the property name SRAM_BIST.
    ''' </summary>
    <System.ComponentModel.DisplayName("SRAM_BIST - Built-in self-test block input selection MUX")>
    Public Overridable Property SRAM_BIST() As UShort
        Get
            If IoInterface.IsOpen Then Read_BIST()
            NotifyPropertyRead("SRAM_BIST")
            Return pvt_SRAM_BIST
        End Get

        Set(ByVal Value As UShort)
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then Read_BIST()

            pvt_SRAM_BIST = value

            ' Write_BIST is the same routine every SRAM setter calls. Setting SRAM_BIST and then
            ' SRAM_INIT makes two writes in that order, not one combined write.
            If IoInterface.IsOpen Then Write_BIST()
            NotifyPropertyChanged("SRAM_BIST")
        End Set
    End Property

    <System.ComponentModel.DisplayName("SRAM_INIT - Initializer block input selection MUX")>
    Public Overridable Property SRAM_INIT() As UShort
        Get
            If IoInterface.IsOpen Then Read_BIST()
            NotifyPropertyRead("SRAM_INIT")
            Return pvt_SRAM_INIT
        End Get

        Set(ByVal Value As UShort)
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then Read_BIST()

            ' SRAM_INIT is stored unchecked like the other fields, so any UShort goes to
            ' pvt_SRAM_INIT and on to Write_BIST when the link is open.
            pvt_SRAM_INIT = value

            If IoInterface.IsOpen Then Write_BIST()
            NotifyPropertyChanged("SRAM_INIT")
        End Set
    End Property

#End Region

#Region " --- TEST_CRC_RESULT ---"

    ''' <summary>
    ''' CRC_RESULT has no setter, and Read_CRC_RESULT is its only source. With the link closed, it
    ''' returns the value from the last successful read through this object.
    ''' </summary>
    Public Overridable ReadOnly Property CRC_RESULT() As UShort
        Get
            ' CRC_RESULT and SRAM_CRC share no read routine. A get here runs only Read_CRC_RESULT
            ' and does not refresh the BIST fields.
            If IoInterface.IsOpen Then Read_CRC_RESULT()
            NotifyPropertyRead("CRC_RESULT")
            Return pvt_CRC_RESULT
        End Get
    End Property

#End Region

#Region " --- ADC_SEL1 ---"

    ''' <summary>
    ''' The fifteen ADC_SEL1 fields, EXT_7 through TSENSE_CORE, all go through Read_ADC_SEL1 and
    ''' Write_ADC_SEL1. Setting each one separately means fifteen writes, and fifteen reads as well
    ''' with READ_MODIFY_WRITE on.
    ''' </summary>
    <System.ComponentModel.DisplayName("EXT_7 - ADC_SEL7 External SP Enable")>
    Public Overridable Property EXT_7() As UShort
        Get
            ' Each ADC_SEL1 getter runs its own Read_ADC_SEL1, so reading all fifteen fields while
            ' the link is open costs fifteen reads of that register.
            If IoInterface.IsOpen Then Read_ADC_SEL1()
            NotifyPropertyRead("EXT_7")
            Return pvt_EXT_7
        End Get

        Set(ByVal Value As UShort)
            ' With READ_MODIFY_WRITE on, the register is read again just before EXT_7 is stored,
            ' even if a get of another ADC_SEL1 field ran the same read a moment earlier.
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then Read_ADC_SEL1()

            pvt_EXT_7 = value

            If IoInterface.IsOpen Then Write_ADC_SEL1()
            NotifyPropertyChanged("EXT_7")
        End Set
    End Property

    ''' <summary>
    ''' The DisplayName text is only what designers show. The notification string passed below
    ''' remains EXT_6.
    ''' </summary>
    <System.ComponentModel.DisplayName("EXT_6 - ADC_SEL6 External SP Enable")>
    Public Overridable Property EXT_6() As UShort
        Get
            If IoInterface.IsOpen Then Read_ADC_SEL1()
            NotifyPropertyRead("EXT_6")
            Return pvt_EXT_6
        End Get

        Set(ByVal Value As UShort)
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then Read_ADC_SEL1()

            pvt_EXT_6 = value

            If IoInterface.IsOpen Then Write_ADC_SEL1()
            NotifyPropertyChanged("EXT_6")
        End Set
    End Property

    <System.ComponentModel.DisplayName("EXT_5 - ADC_SEL5 External SP Enable")>
    Public Overridable Property EXT_5() As UShort
        Get
            If IoInterface.IsOpen Then Read_ADC_SEL1()
            NotifyPropertyRead("EXT_5")
            Return pvt_EXT_5
        End Get

        Set(ByVal Value As UShort)
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then Read_ADC_SEL1()

            ' VB checks integer overflow by default, so a caller converting an Integer outside 0
            ' to 65535 to UShort gets an OverflowException at that conversion, before this setter
            ' body runs.
            pvt_EXT_5 = value

            If IoInterface.IsOpen Then Write_ADC_SEL1()
            NotifyPropertyChanged("EXT_5")
        End Set
    End Property

    <System.ComponentModel.DisplayName("EXT_4 - ADC_SEL4 External SP Enable")>
    Public Overridable Property EXT_4() As UShort
        Get
            If IoInterface.IsOpen Then Read_ADC_SEL1()
            NotifyPropertyRead("EXT_4")
            Return pvt_EXT_4
        End Get

        Set(ByVal Value As UShort)
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then Read_ADC_SEL1()

            pvt_EXT_4 = value

            If IoInterface.IsOpen Then Write_ADC_SEL1()
            NotifyPropertyChanged("EXT_4")
        End Set
    End Property

    <System.ComponentModel.DisplayName("EXT_3 - ADC_SEL3 External SP Enable")>
    Public Overridable Property EXT_3() As UShort
        Get
            If IoInterface.IsOpen Then Read_ADC_SEL1()
            NotifyPropertyRead("EXT_3")
            Return pvt_EXT_3
        End Get

        Set(ByVal Value As UShort)
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then Read_ADC_SEL1()

            pvt_EXT_3 = value

            If IoInterface.IsOpen Then Write_ADC_SEL1()
            NotifyPropertyChanged("EXT_3")
        End Set
    End Property

    <System.ComponentModel.DisplayName("EXT_2 - ADC_SEL2 External SP Enable")>
    Public Overridable Property EXT_2() As UShort
        Get
            If IoInterface.IsOpen Then Read_ADC_SEL1()
            NotifyPropertyRead("EXT_2")
            Return pvt_EXT_2
        End Get

        Set(ByVal Value As UShort)
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then Read_ADC_SEL1()

            pvt_EXT_2 = value

            If IoInterface.IsOpen Then Write_ADC_SEL1()
            NotifyPropertyChanged("EXT_2")
        End Set
    End Property

    <System.ComponentModel.DisplayName("EXT_1 - ADC_SEL1 External SP Enable")>
    Public Overridable Property EXT_1() As UShort
        Get
            If IoInterface.IsOpen Then Read_ADC_SEL1()
            NotifyPropertyRead("EXT_1")
            Return pvt_EXT_1
        End Get

        Set(ByVal Value As UShort)
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then Read_ADC_SEL1()

            pvt_EXT_1 = value

            If IoInterface.IsOpen Then Write_ADC_SEL1()
            NotifyPropertyChanged("EXT_1")
        End Set
    End Property

    ''' <summary>
    ''' The text of this DisplayName is independent of the property name. Notifications, bindings
    ''' and reflection all use TSENSE_H4.
    ''' </summary>
    <System.ComponentModel.DisplayName("TSENSE_H4 - ADC_SEL1 External SP Enable")>
    Public Overridable Property TSENSE_H4() As UShort
        Get
            If IoInterface.IsOpen Then Read_ADC_SEL1()
            NotifyPropertyRead("TSENSE_H4")
            Return pvt_TSENSE_H4
        End Get

        Set(ByVal Value As UShort)
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then Read_ADC_SEL1()

            pvt_TSENSE_H4 = value

            ' Write_ADC_SEL1 takes no argument, so the TSENSE_H4 value reaches it only through
            ' pvt_TSENSE_H4, assigned just above.
            If IoInterface.IsOpen Then Write_ADC_SEL1()
            NotifyPropertyChanged("TSENSE_H4")
        End Set
    End Property

    <System.ComponentModel.DisplayName("TSENSE_H3 - ADC_SEL1 External SP Enable")>
    Public Overridable Property TSENSE_H3() As UShort
        Get
            If IoInterface.IsOpen Then Read_ADC_SEL1()
            NotifyPropertyRead("TSENSE_H3")
            Return pvt_TSENSE_H3
        End Get

        Set(ByVal Value As UShort)
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then Read_ADC_SEL1()

            pvt_TSENSE_H3 = value

            If IoInterface.IsOpen Then Write_ADC_SEL1()
            NotifyPropertyChanged("TSENSE_H3")
        End Set
    End Property

    <System.ComponentModel.DisplayName("TSENSE_H2 - ADC_SEL1 External SP Enable")>
    Public Overridable Property TSENSE_H2() As UShort
        Get
            If IoInterface.IsOpen Then Read_ADC_SEL1()
            NotifyPropertyRead("TSENSE_H2")
            Return pvt_TSENSE_H2
        End Get

        Set(ByVal Value As UShort)
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then Read_ADC_SEL1()

            pvt_TSENSE_H2 = value

            If IoInterface.IsOpen Then Write_ADC_SEL1()
            NotifyPropertyChanged("TSENSE_H2")
        End Set
    End Property

    <System.ComponentModel.DisplayName("TSENSE_H1 - ADC_SEL1 External SP Enable")>
    Public Overridable Property TSENSE_H1() As UShort
        Get
            If IoInterface.IsOpen Then Read_ADC_SEL1()
            NotifyPropertyRead("TSENSE_H1")
            Return pvt_TSENSE_H1
        End Get

        Set(ByVal Value As UShort)
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then Read_ADC_SEL1()

            pvt_TSENSE_H1 = value

            ' If Write_ADC_SEL1 throws here, pvt_TSENSE_H1 already holds the new value, and a
            ' later get with the link open reads the register again to refresh it.
            If IoInterface.IsOpen Then Write_ADC_SEL1()
            NotifyPropertyChanged("TSENSE_H1")
        End Set
    End Property

    <System.ComponentModel.DisplayName("TSENSE_V4 - ADC_SEL1 External SP Enable")>
    Public Overridable Property TSENSE_V4() As UShort
        Get
            If IoInterface.IsOpen Then Read_ADC_SEL1()
            NotifyPropertyRead("TSENSE_V4")
            Return pvt_TSENSE_V4
        End Get

        Set(ByVal Value As UShort)
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then Read_ADC_SEL1()

            pvt_TSENSE_V4 = value

            If IoInterface.IsOpen Then Write_ADC_SEL1()
            NotifyPropertyChanged("TSENSE_V4")
        End Set
    End Property

    <System.ComponentModel.DisplayName("TSENSE_V3 - ADC_SEL1 External SP Enable")>
    Public Overridable Property TSENSE_V3() As UShort
        Get
            If IoInterface.IsOpen Then Read_ADC_SEL1()
            NotifyPropertyRead("TSENSE_V3")
            Return pvt_TSENSE_V3
        End Get

        Set(ByVal Value As UShort)
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then Read_ADC_SEL1()

            pvt_TSENSE_V3 = value

            If IoInterface.IsOpen Then Write_ADC_SEL1()
            NotifyPropertyChanged("TSENSE_V3")
        End Set
    End Property

    <System.ComponentModel.DisplayName("TSENSE_V2 - ADC_SEL1 External SP Enable")>
    Public Overridable Property TSENSE_V2() As UShort
        Get
            If IoInterface.IsOpen Then Read_ADC_SEL1()
            NotifyPropertyRead("TSENSE_V2")
            Return pvt_TSENSE_V2
        End Get

        Set(ByVal Value As UShort)
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then Read_ADC_SEL1()

            pvt_TSENSE_V2 = value

            If IoInterface.IsOpen Then Write_ADC_SEL1()
            NotifyPropertyChanged("TSENSE_V2")
        End Set
    End Property

    <System.ComponentModel.DisplayName("TSENSE_V1 - ADC_SEL1 External SP Enable")>
    Public Overridable Property TSENSE_V1() As UShort
        Get
            If IoInterface.IsOpen Then Read_ADC_SEL1()
            NotifyPropertyRead("TSENSE_V1")
            Return pvt_TSENSE_V1
        End Get

        Set(ByVal Value As UShort)
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then Read_ADC_SEL1()

            pvt_TSENSE_V1 = value

            If IoInterface.IsOpen Then Write_ADC_SEL1()
            NotifyPropertyChanged("TSENSE_V1")
        End Set
    End Property

    <System.ComponentModel.DisplayName("TSENSE_CORE - ADC_SEL1 External SP Enable")>
    Public Overridable Property TSENSE_CORE() As UShort
        Get
            If IoInterface.IsOpen Then Read_ADC_SEL1()
            NotifyPropertyRead("TSENSE_CORE")
            Return pvt_TSENSE_CORE
        End Get

        Set(ByVal Value As UShort)
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then Read_ADC_SEL1()

            pvt_TSENSE_CORE = value

            ' TSENSE_CORE is the last of the fifteen ADC_SEL1 setters, all of which end in the
            ' same Write_ADC_SEL1 call.
            If IoInterface.IsOpen Then Write_ADC_SEL1()
            NotifyPropertyChanged("TSENSE_CORE")
        End Set
    End Property

#End Region

#Region " --- ADC_SEL2 ---"

    ''' <summary>
    ''' The sixteen ADC_SEL2 fields, PDREF_H4 through PD_V1, share Read_ADC_SEL2 and Write_ADC_SEL2,
    ''' with the same per-set cost as ADC_SEL1.
    ''' </summary>
    <System.ComponentModel.DisplayName("PDREF_H4 - ADC_SEL[15] PDREF SP Enable")>
    Public Overridable Property PDREF_H4() As UShort
        Get
            ' The eight PDREF and eight PD getters all call Read_ADC_SEL2, so reading PDREF_H4
            ' gives no information about ADC_SEL1 and costs no access to it.
            If IoInterface.IsOpen Then Read_ADC_SEL2()
            NotifyPropertyRead("PDREF_H4")
            Return pvt_PDREF_H4
        End Get

        Set(ByVal Value As UShort)
            ' Changing PDREF_H1 to PDREF_H4 and PD_H1 to PD_H4 at once, with READ_MODIFY_WRITE on
            ' and the link open, costs eight reads and eight writes of ADC_SEL2, one pair per
            ' property.
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then Read_ADC_SEL2()

            pvt_PDREF_H4 = value

            If IoInterface.IsOpen Then Write_ADC_SEL2()
            NotifyPropertyChanged("PDREF_H4")
        End Set
    End Property

    <System.ComponentModel.DisplayName("PDREF_H3 - ADC_SEL[15] PDREF SP Enable")>
    Public Overridable Property PDREF_H3() As UShort
        Get
            If IoInterface.IsOpen Then Read_ADC_SEL2()
            NotifyPropertyRead("PDREF_H3")
            Return pvt_PDREF_H3
        End Get

        Set(ByVal Value As UShort)
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then Read_ADC_SEL2()

            pvt_PDREF_H3 = value

            If IoInterface.IsOpen Then Write_ADC_SEL2()
            NotifyPropertyChanged("PDREF_H3")
        End Set
    End Property

    <System.ComponentModel.DisplayName("PDREF_H2 - ADC_SEL[15] PDREF SP Enable")>
    Public Overridable Property PDREF_H2() As UShort
        Get
            If IoInterface.IsOpen Then Read_ADC_SEL2()
            NotifyPropertyRead("PDREF_H2")
            Return pvt_PDREF_H2
        End Get

        Set(ByVal Value As UShort)
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then Read_ADC_SEL2()

            pvt_PDREF_H2 = value

            If IoInterface.IsOpen Then Write_ADC_SEL2()
            NotifyPropertyChanged("PDREF_H2")
        End Set
    End Property

    <System.ComponentModel.DisplayName("PDREF_H1 - ADC_SEL[15] PDREF SP Enable")>
    Public Overridable Property PDREF_H1() As UShort
        Get
            If IoInterface.IsOpen Then Read_ADC_SEL2()
            NotifyPropertyRead("PDREF_H1")
            Return pvt_PDREF_H1
        End Get

        Set(ByVal Value As UShort)
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then Read_ADC_SEL2()

            pvt_PDREF_H1 = value

            If IoInterface.IsOpen Then Write_ADC_SEL2()
            NotifyPropertyChanged("PDREF_H1")
        End Set
    End Property

    <System.ComponentModel.DisplayName("PDREF_V4 - ADC_SEL[15] PDREF SP Enable")>
    Public Overridable Property PDREF_V4() As UShort
        Get
            If IoInterface.IsOpen Then Read_ADC_SEL2()
            NotifyPropertyRead("PDREF_V4")
            Return pvt_PDREF_V4
        End Get

        Set(ByVal Value As UShort)
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then Read_ADC_SEL2()

            pvt_PDREF_V4 = value

            If IoInterface.IsOpen Then Write_ADC_SEL2()
            NotifyPropertyChanged("PDREF_V4")
        End Set
    End Property

    <System.ComponentModel.DisplayName("PDREF_V3 - ADC_SEL[15] PDREF SP Enable")>
    Public Overridable Property PDREF_V3() As UShort
        Get
            If IoInterface.IsOpen Then Read_ADC_SEL2()
            NotifyPropertyRead("PDREF_V3")
            Return pvt_PDREF_V3
        End Get

        Set(ByVal Value As UShort)
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then Read_ADC_SEL2()

            pvt_PDREF_V3 = value

            If IoInterface.IsOpen Then Write_ADC_SEL2()
            NotifyPropertyChanged("PDREF_V3")
        End Set
    End Property

    <System.ComponentModel.DisplayName("PDREF_V2 - ADC_SEL[15] PDREF SP Enable")>
    Public Overridable Property PDREF_V2() As UShort
        Get
            If IoInterface.IsOpen Then Read_ADC_SEL2()
            NotifyPropertyRead("PDREF_V2")
            Return pvt_PDREF_V2
        End Get

        Set(ByVal Value As UShort)
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then Read_ADC_SEL2()

            pvt_PDREF_V2 = value

            If IoInterface.IsOpen Then Write_ADC_SEL2()
            NotifyPropertyChanged("PDREF_V2")
        End Set
    End Property

    <System.ComponentModel.DisplayName("PDREF_V1 - ADC_SEL[15] PDREF SP Enable")>
    Public Overridable Property PDREF_V1() As UShort
        Get
            If IoInterface.IsOpen Then Read_ADC_SEL2()
            NotifyPropertyRead("PDREF_V1")
            Return pvt_PDREF_V1
        End Get

        Set(ByVal Value As UShort)
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then Read_ADC_SEL2()

            pvt_PDREF_V1 = value

            If IoInterface.IsOpen Then Write_ADC_SEL2()
            NotifyPropertyChanged("PDREF_V1")
        End Set
    End Property

    ''' <summary>
    ''' As everywhere in this class, the bracketed text is only a label. PD_H4 is still read and
    ''' written through Read_ADC_SEL2 and Write_ADC_SEL2 like the other ADC_SEL2 fields.
    ''' </summary>
    <System.ComponentModel.DisplayName("PD_H4 - ADC_SEL[7] PD_H4SP Enable")>
    Public Overridable Property PD_H4() As UShort
        Get
            If IoInterface.IsOpen Then Read_ADC_SEL2()
            NotifyPropertyRead("PD_H4")
            Return pvt_PD_H4
        End Get

        Set(ByVal Value As UShort)
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then Read_ADC_SEL2()

            pvt_PD_H4 = value

            If IoInterface.IsOpen Then Write_ADC_SEL2()
            NotifyPropertyChanged("PD_H4")
        End Set
    End Property

    <System.ComponentModel.DisplayName("PD_H3 - ADC_SEL[6] PD_H3SP Enable")>
    Public Overridable Property PD_H3() As UShort
        Get
            If IoInterface.IsOpen Then Read_ADC_SEL2()
            NotifyPropertyRead("PD_H3")
            Return pvt_PD_H3
        End Get

        Set(ByVal Value As UShort)
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then Read_ADC_SEL2()

            pvt_PD_H3 = value

            If IoInterface.IsOpen Then Write_ADC_SEL2()
            NotifyPropertyChanged("PD_H3")
        End Set
    End Property

    <System.ComponentModel.DisplayName("PD_H2 - ADC_SEL[7] PD_H2SP Enable")>
    Public Overridable Property PD_H2() As UShort
        Get
            If IoInterface.IsOpen Then Read_ADC_SEL2()
            NotifyPropertyRead("PD_H2")
            Return pvt_PD_H2
        End Get

        Set(ByVal Value As UShort)
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then Read_ADC_SEL2()

            pvt_PD_H2 = value

            If IoInterface.IsOpen Then Write_ADC_SEL2()
            NotifyPropertyChanged("PD_H2")
        End Set
    End Property

    <System.ComponentModel.DisplayName("PD_H1 - ADC_SEL[4] PD_H1SP Enable")>
    Public Overridable Property PD_H1() As UShort
        Get
            If IoInterface.IsOpen Then Read_ADC_SEL2()
            NotifyPropertyRead("PD_H1")
            Return pvt_PD_H1
        End Get

        Set(ByVal Value As UShort)
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then Read_ADC_SEL2()

            pvt_PD_H1 = value

            If IoInterface.IsOpen Then Write_ADC_SEL2()
            NotifyPropertyChanged("PD_H1")
        End Set
    End Property

    <System.ComponentModel.DisplayName("PD_V4 - ADC_SEL[3] PD_V4SP Enable")>
    Public Overridable Property PD_V4() As UShort
        Get
            If IoInterface.IsOpen Then Read_ADC_SEL2()
            NotifyPropertyRead("PD_V4")
            Return pvt_PD_V4
        End Get

        Set(ByVal Value As UShort)
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then Read_ADC_SEL2()

            pvt_PD_V4 = value

            If IoInterface.IsOpen Then Write_ADC_SEL2()
            NotifyPropertyChanged("PD_V4")
        End Set
    End Property

    <System.ComponentModel.DisplayName("PD_V3 - ADC_SEL[2] PD_V3SP Enable")>
    Public Overridable Property PD_V3() As UShort
        Get
            If IoInterface.IsOpen Then Read_ADC_SEL2()
            NotifyPropertyRead("PD_V3")
            Return pvt_PD_V3
        End Get

        Set(ByVal Value As UShort)
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then Read_ADC_SEL2()

            pvt_PD_V3 = value

            If IoInterface.IsOpen Then Write_ADC_SEL2()
            NotifyPropertyChanged("PD_V3")
        End Set
    End Property

    <System.ComponentModel.DisplayName("PD_V2 - ADC_SEL[1] PD_V2SP Enable")>
    Public Overridable Property PD_V2() As UShort
        Get
            If IoInterface.IsOpen Then Read_ADC_SEL2()
            NotifyPropertyRead("PD_V2")
            Return pvt_PD_V2
        End Get

        Set(ByVal Value As UShort)
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then Read_ADC_SEL2()

            pvt_PD_V2 = value

            If IoInterface.IsOpen Then Write_ADC_SEL2()
            NotifyPropertyChanged("PD_V2")
        End Set
    End Property

    <System.ComponentModel.DisplayName("PD_V1 - ADC_SEL[0] PD_V1SP Enable")>
    Public Overridable Property PD_V1() As UShort
        Get
            If IoInterface.IsOpen Then Read_ADC_SEL2()
            NotifyPropertyRead("PD_V1")
            Return pvt_PD_V1
        End Get

        Set(ByVal Value As UShort)
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then Read_ADC_SEL2()

            ' PD_V1 follows the common set order: optional Read_ADC_SEL2, store, Write_ADC_SEL2
            ' while open, then the PD_V1 change notification.
            pvt_PD_V1 = value

            If IoInterface.IsOpen Then Write_ADC_SEL2()
            NotifyPropertyChanged("PD_V1")
        End Set
    End Property

#End Region

#Region " --- ADC_CTRL ---"

    ''' <summary>
    ''' The six ADC_CTRL fields, RSV_ADC_CTRL through AOUT_SEL, share Read_ADC_CTRL and
    ''' Write_ADC_CTRL. Changing OSC_FREQ and OSC_EN, for example, takes two separate writes in the
    ''' order the properties are set.
    ''' </summary>
    Public Overridable Property RSV_ADC_CTRL() As UShort
        Get
            ' RSV_ADC_CTRL is readable and writable like the other ADC_CTRL fields, and any UShort
            ' a caller assigns reaches Write_ADC_CTRL unchecked when the link is open.
            If IoInterface.IsOpen Then Read_ADC_CTRL()
            NotifyPropertyRead("RSV_ADC_CTRL")
            Return pvt_RSV_ADC_CTRL
        End Get

        Set(ByVal Value As UShort)
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then Read_ADC_CTRL()

            pvt_RSV_ADC_CTRL = value

            If IoInterface.IsOpen Then Write_ADC_CTRL()
            NotifyPropertyChanged("RSV_ADC_CTRL")
        End Set
    End Property

    Public Overridable Property IDC_TEST() As UShort
        Get
            If IoInterface.IsOpen Then Read_ADC_CTRL()
            NotifyPropertyRead("IDC_TEST")
            Return pvt_IDC_TEST
        End Get

        Set(ByVal Value As UShort)
            ' A failed Read_ADC_CTRL here leaves IDC_TEST unchanged and skips both the write and
            ' the notification. A failed Write_ADC_CTRL below leaves the new value cached but
            ' unannounced.
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then Read_ADC_CTRL()

            pvt_IDC_TEST = value

            If IoInterface.IsOpen Then Write_ADC_CTRL()
            NotifyPropertyChanged("IDC_TEST")
        End Set
    End Property

    Public Overridable Property PD_DIFF_MODE() As UShort
        Get
            If IoInterface.IsOpen Then Read_ADC_CTRL()
            NotifyPropertyRead("PD_DIFF_MODE")
            Return pvt_PD_DIFF_MODE
        End Get

        Set(ByVal Value As UShort)
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then Read_ADC_CTRL()

            pvt_PD_DIFF_MODE = value

            If IoInterface.IsOpen Then Write_ADC_CTRL()
            NotifyPropertyChanged("PD_DIFF_MODE")
        End Set
    End Property

    Public Overridable Property OSC_FREQ() As UShort
        Get
            If IoInterface.IsOpen Then Read_ADC_CTRL()
            NotifyPropertyRead("OSC_FREQ")
            Return pvt_OSC_FREQ
        End Get

        Set(ByVal Value As UShort)
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then Read_ADC_CTRL()

            ' Setting OSC_FREQ to 3 and then OSC_EN to 1 with the link open makes two
            ' Write_ADC_CTRL calls. Between them, the register holds the new OSC_FREQ with the old
            ' OSC_EN.
            pvt_OSC_FREQ = value

            If IoInterface.IsOpen Then Write_ADC_CTRL()
            NotifyPropertyChanged("OSC_FREQ")
        End Set
    End Property

    Public Overridable Property OSC_EN() As UShort
        Get
            If IoInterface.IsOpen Then Read_ADC_CTRL()
            NotifyPropertyRead("OSC_EN")
            Return pvt_OSC_EN
        End Get

        Set(ByVal Value As UShort)
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then Read_ADC_CTRL()

            pvt_OSC_EN = value

            ' The OSC_EN write happens only while the link is open, but the change notification
            ' below fires in both cases, so listeners cannot tell from it whether the hardware was
            ' reached.
            If IoInterface.IsOpen Then Write_ADC_CTRL()
            NotifyPropertyChanged("OSC_EN")
        End Set
    End Property

    Public Overridable Property AOUT_SEL() As UShort
        Get
            If IoInterface.IsOpen Then Read_ADC_CTRL()
            NotifyPropertyRead("AOUT_SEL")
            Return pvt_AOUT_SEL
        End Get

        Set(ByVal Value As UShort)
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then Read_ADC_CTRL()

            pvt_AOUT_SEL = value

            If IoInterface.IsOpen Then Write_ADC_CTRL()
            ' AOUT_SEL ends the ADC_CTRL group. Like every setter here, it raises its change
            ' notification only after the write returns without an exception.
            NotifyPropertyChanged("AOUT_SEL")
        End Set
    End Property

#End Region

#End Region
End Class
