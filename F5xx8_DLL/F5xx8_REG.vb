' Exposes the fields of the device's control, data and OTP registers as UShort properties, each
' backed by a cached pvt_ field. Every getter refreshes the cache from its whole register through
' the matching Read_ method when IoInterface is open, raises NotifyPropertyRead, and returns the
' cache, so with the interface closed it returns whatever was last read or set. Every setter
' re-reads the register first when READ_MODIFY_WRITE is on, stores the new value, sends the whole
' register back through the matching Write_ method while open, then raises NotifyPropertyChanged;
' PCM_START also clears its cache after the write. Fields in one register share one Read_/Write_
' pair, so the cached values of sibling fields are written along with the one being changed. The
' data and OTP readback registers and some reserved fields have getters only.
Partial Public Class F5xx8




    'BEGIN Partial Class injection for REG_ADC_CTRL and 6 Register Field(s):
    '    ADC_CTRL_REG15_AOUT_EN     -> REG_ADC_CTRL.AOUT_EN

    Public Overridable Property AOUT_EN() As UShort
        Get
            ' The whole ADC_CTRL register is read on every get while the interface is open, so the
            ' value comes from the device and not from the last set. With the interface closed
            ' nothing is read and the cached pvt_AOUT_EN is returned unchanged.
            If IoInterface.IsOpen Then Read_ADC_CTRL()
            ' Raised after the refresh and before returning, so a read listener runs once per get
            ' whether or not the device was reached.
            NotifyPropertyRead("AOUT_EN")
            Return pvt_AOUT_EN
        End Get
        Set(ByVal value As UShort)
            ' With READ_MODIFY_WRITE on, the register is re-read before the new value lands, so
            ' the sibling fields cached for ADC_CTRL match the device when Write_ADC_CTRL sends
            ' them back. Example: the device holds LSB_SEL=1 but pvt_LSB_SEL is still 0. Setting
            ' AOUT_EN=1 with the flag off sends AOUT_EN=1 and LSB_SEL=0, which clears LSB_SEL.
            ' With the flag on, the read first loads 1 and the write keeps it.
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then Read_ADC_CTRL()
            ' Assigned after the read, in this order on purpose: reversing the two steps would let
            ' Read_ADC_CTRL overwrite the new value with the device's old one. No range check is
            ' made, so any UShort is cached as given.
            pvt_AOUT_EN = value
            ' Write_ADC_CTRL takes no argument, so it works from the cached fields. While the
            ' interface is closed the value only sits in the cache. It can reach the device with a
            ' later Write_ADC_CTRL made while open, unless a get or a read-modify-write read
            ' replaces it first.
            If IoInterface.IsOpen Then Write_ADC_CTRL()
            ' Raised only after the write, so a change listener that reads the property back gets
            ' a fresh read of the register just written.
            NotifyPropertyChanged("AOUT_EN")
        End Set
    End Property

    '    ADC_CTRL_REG15_LSB_SEL     -> REG_ADC_CTRL.LSB_SEL

    Public Overridable Property LSB_SEL() As UShort
        Get
            ' Shares ADC_CTRL with AOUT_EN, CHOPPER_EN, ADC_I_X2 and ADC_START. Each get of any of
            ' them costs a full register read, so reading several fields does one read per field.
            If IoInterface.IsOpen Then Read_ADC_CTRL()
            NotifyPropertyRead("LSB_SEL")
            Return pvt_LSB_SEL
        End Get
        Set(ByVal value As UShort)
            ' Same read-modify-write step as AOUT_EN. It keeps the other ADC_CTRL fields from
            ' being rewritten with stale cached values.
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then Read_ADC_CTRL()
            pvt_LSB_SEL = value
            If IoInterface.IsOpen Then Write_ADC_CTRL()
            NotifyPropertyChanged("LSB_SEL")
        End Set
    End Property

    '    ADC_CTRL_REG15_CHOPPER_EN  -> REG_ADC_CTRL.CHOPPER_EN

    Public Overridable Property CHOPPER_EN() As UShort
        Get
            If IoInterface.IsOpen Then Read_ADC_CTRL()
            NotifyPropertyRead("CHOPPER_EN")
            Return pvt_CHOPPER_EN
        End Get
        Set(ByVal value As UShort)
            ' Setting two ADC_CTRL fields in a row produces two separate register writes. Between
            ' them the device holds the first change alone.
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then Read_ADC_CTRL()
            pvt_CHOPPER_EN = value
            If IoInterface.IsOpen Then Write_ADC_CTRL()
            NotifyPropertyChanged("CHOPPER_EN")
        End Set
    End Property

    '    ADC_CTRL_REG15_ADC_I_X2    -> REG_ADC_CTRL.ADC_I_X2

    Public Overridable Property ADC_I_X2() As UShort
        Get
            ' ADC_I_X2 is returned as the full cached UShort; nothing in this getter masks it to a
            ' field width.
            If IoInterface.IsOpen Then Read_ADC_CTRL()
            NotifyPropertyRead("ADC_I_X2")
            Return pvt_ADC_I_X2
        End Get
        Set(ByVal value As UShort)
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then Read_ADC_CTRL()
            pvt_ADC_I_X2 = value
            If IoInterface.IsOpen Then Write_ADC_CTRL()
            NotifyPropertyChanged("ADC_I_X2")
        End Set
    End Property

    '    ADC_CTRL_REG3_1_RSV        -> REG_ADC_CTRL.RSV
    '    ADC_CTRL_REG0_ADC_START    -> REG_ADC_CTRL.ADC_START

    Public Overridable Property ADC_START() As UShort
        Get
            If IoInterface.IsOpen Then Read_ADC_CTRL()
            NotifyPropertyRead("ADC_START")
            Return pvt_ADC_START
        End Get
        Set(ByVal value As UShort)
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then Read_ADC_CTRL()
            pvt_ADC_START = value
            ' ADC_START stays in the cache after this write, unlike PCM_START further down. With
            ' the flag off, every later ADC_CTRL write from any of its setters therefore sends the
            ' same cached ADC_START again.
            If IoInterface.IsOpen Then Write_ADC_CTRL()
            NotifyPropertyChanged("ADC_START")
        End Set
    End Property


    'BEGIN Partial Class injection for REG_ADC_CLK_CTRL and 7 Register Field(s):
    '    ADC_CLK_CTRL_REG15_11_RSV  -> REG_ADC_CLK_CTRL.RSV

    Public Overridable Property RSV_ADC_CLK_CTRL() As UShort
        Get
            ' The reserved part of ADC_CLK_CTRL is exposed read/write, so a caller can change it
            ' like any other field. The read-only reserved properties of OTP_CTRL and PCM_CTRL
            ' cannot be set.
            If IoInterface.IsOpen Then Read_ADC_CLK_CTRL()
            NotifyPropertyRead("RSV_ADC_CLK_CTRL")
            Return pvt_RSV_ADC_CLK_CTRL
        End Get
        Set(ByVal value As UShort)
            ' Re-reading here also refreshes the cached ADC_AVG, BASE_CLK_CTRL, ADC_CLK_HIGH and
            ' ADC_CLK_LOW before the whole register goes back out.
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then Read_ADC_CLK_CTRL()
            pvt_RSV_ADC_CLK_CTRL = value
            If IoInterface.IsOpen Then Write_ADC_CLK_CTRL()
            NotifyPropertyChanged("RSV_ADC_CLK_CTRL")
        End Set
    End Property

    '    ADC_CLK_CTRL_REG10_8_ADC_AVG -> REG_ADC_CLK_CTRL.ADC_AVG

    Public Overridable Property ADC_AVG() As UShort
        Get
            If IoInterface.IsOpen Then Read_ADC_CLK_CTRL()
            NotifyPropertyRead("ADC_AVG")
            Return pvt_ADC_AVG
        End Get
        Set(ByVal value As UShort)
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then Read_ADC_CLK_CTRL()
            ' ADC_AVG is stored unchecked. While the interface is open, the next get returns what
            ' Read_ADC_CLK_CTRL decodes from the device, not this cached value.
            pvt_ADC_AVG = value
            If IoInterface.IsOpen Then Write_ADC_CLK_CTRL()
            NotifyPropertyChanged("ADC_AVG")
        End Set
    End Property

    '    ADC_CLK_CTRL_REG7_5_RSV    -> REG_ADC_CLK_CTRL.RSV
    '    ADC_CLK_CTRL_REG4_3_BASE_CLK_CTRL -> REG_ADC_CLK_CTRL.BASE_CLK_CTRL

    Public Overridable Property BASE_CLK_CTRL() As UShort
        Get
            If IoInterface.IsOpen Then Read_ADC_CLK_CTRL()
            NotifyPropertyRead("BASE_CLK_CTRL")
            Return pvt_BASE_CLK_CTRL
        End Get
        Set(ByVal value As UShort)
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then Read_ADC_CLK_CTRL()
            pvt_BASE_CLK_CTRL = value
            If IoInterface.IsOpen Then Write_ADC_CLK_CTRL()
            NotifyPropertyChanged("BASE_CLK_CTRL")
        End Set
    End Property

    '    ADC_CLK_CTRL_REG2_RSV      -> REG_ADC_CLK_CTRL.RSV
    '    ADC_CLK_CTRL_REG1_ADC_CLK_HIGH -> REG_ADC_CLK_CTRL.ADC_CLK_HIGH

    Public Overridable Property ADC_CLK_HIGH() As UShort
        Get
            If IoInterface.IsOpen Then Read_ADC_CLK_CTRL()
            NotifyPropertyRead("ADC_CLK_HIGH")
            Return pvt_ADC_CLK_HIGH
        End Get
        Set(ByVal value As UShort)
            ' ADC_CLK_HIGH and ADC_CLK_LOW are separate properties in one register. Changing both
            ' takes two writes of ADC_CLK_CTRL, in the order the setters are called.
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then Read_ADC_CLK_CTRL()
            pvt_ADC_CLK_HIGH = value
            If IoInterface.IsOpen Then Write_ADC_CLK_CTRL()
            NotifyPropertyChanged("ADC_CLK_HIGH")
        End Set
    End Property

    '    ADC_CLK_CTRL_REG0_ADC_CLK_LOW -> REG_ADC_CLK_CTRL.ADC_CLK_LOW

    Public Overridable Property ADC_CLK_LOW() As UShort
        Get
            If IoInterface.IsOpen Then Read_ADC_CLK_CTRL()
            NotifyPropertyRead("ADC_CLK_LOW")
            Return pvt_ADC_CLK_LOW
        End Get
        Set(ByVal value As UShort)
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then Read_ADC_CLK_CTRL()
            pvt_ADC_CLK_LOW = value
            If IoInterface.IsOpen Then Write_ADC_CLK_CTRL()
            NotifyPropertyChanged("ADC_CLK_LOW")
        End Set
    End Property


    'BEGIN Partial Class injection for REG_OTP_CTRL and 7 Register Field(s):
    '    OTP_CTRL_REG15_8_RSV       -> REG_OTP_CTRL.RSV

    Public Overridable ReadOnly Property RSV_OPT_CTRL() As UShort
        Get
            ' No setter exists. The getter returns what the last Read_OTP_CTRL stored, which may
            ' be old while the interface is closed.
            If IoInterface.IsOpen Then Read_OTP_CTRL()
            NotifyPropertyRead("RSV_OPT_CTRL")
            Return pvt_RSV_OPT_CTRL
        End Get
    End Property

    '    OTP_CTRL_REG7_OTP_WR_BIT   -> REG_OTP_CTRL.OTP_WR_BIT

    Public Overridable Property OTP_WR_BIT() As UShort
        Get
            If IoInterface.IsOpen Then Read_OTP_CTRL()
            NotifyPropertyRead("OTP_WR_BIT")
            Return pvt_OTP_WR_BIT
        End Get
        Set(ByVal value As UShort)
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then Read_OTP_CTRL()
            ' OTP_CTRL carries OTP_WR_BIT, OTP_RW_ADDRESS, OTP_PROG, OTP_POR, OTP_CUR, OTP_READ
            ' and OTP_EN. This read keeps the device's values for all the others when only one is
            ' being changed.
            pvt_OTP_WR_BIT = value
            If IoInterface.IsOpen Then Write_OTP_CTRL()
            NotifyPropertyChanged("OTP_WR_BIT")
        End Set
    End Property

    '    OTP_CTRL_REG6_3_OTP_RW_ADDRESS -> REG_OTP_CTRL.OTP_RW_ADDRESS

    Public Overridable Property OTP_RW_ADDRESS() As UShort
        Get
            If IoInterface.IsOpen Then Read_OTP_CTRL()
            NotifyPropertyRead("OTP_RW_ADDRESS")
            Return pvt_OTP_RW_ADDRESS
        End Get
        Set(ByVal value As UShort)
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then Read_OTP_CTRL()
            ' Each OTP_CTRL setter writes at once. A sequence such as setting OTP_RW_ADDRESS and
            ' then OTP_PROG reaches the device as separate writes, in the order the properties are
            ' assigned.
            pvt_OTP_RW_ADDRESS = value
            If IoInterface.IsOpen Then Write_OTP_CTRL()
            NotifyPropertyChanged("OTP_RW_ADDRESS")
        End Set
    End Property

    '    OTP_CTRL_REG2_OTP_PROG     -> REG_OTP_CTRL.OTP_PROG

    Public Overridable Property OTP_PROG() As UShort
        Get
            If IoInterface.IsOpen Then Read_OTP_CTRL()
            NotifyPropertyRead("OTP_PROG")
            Return pvt_OTP_PROG
        End Get
        Set(ByVal value As UShort)
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then Read_OTP_CTRL()
            ' With READ_MODIFY_WRITE off, pvt_OTP_PROG and its sibling fields are written exactly
            ' as cached, even if the device now holds other values.
            pvt_OTP_PROG = value
            If IoInterface.IsOpen Then Write_OTP_CTRL()
            NotifyPropertyChanged("OTP_PROG")
        End Set
    End Property

    '    OTP_CTRL_REG1_OTP_POR      -> REG_OTP_CTRL.OTP_POR

    Public Overridable Property OTP_POR() As UShort
        Get
            If IoInterface.IsOpen Then Read_OTP_CTRL()
            NotifyPropertyRead("OTP_POR")
            Return pvt_OTP_POR
        End Get
        Set(ByVal value As UShort)
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then Read_OTP_CTRL()
            ' OTP_POR keeps its value in the cache after the write. It is resent by later OTP_CTRL
            ' writes made with the flag off.
            pvt_OTP_POR = value
            If IoInterface.IsOpen Then Write_OTP_CTRL()
            NotifyPropertyChanged("OTP_POR")
        End Set
    End Property

    '    OTP_CTRL_REG0_OTP_CUR      -> REG_OTP_CTRL.OTP_CUR

    Public Overridable Property OTP_CUR() As UShort
        Get
            ' A get re-reads OTP_CTRL even right after a set. The value returned is the device's,
            ' which need not equal the value just assigned.
            If IoInterface.IsOpen Then Read_OTP_CTRL()
            NotifyPropertyRead("OTP_CUR")
            Return pvt_OTP_CUR
        End Get
        Set(ByVal value As UShort)
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then Read_OTP_CTRL()
            pvt_OTP_CUR = value
            If IoInterface.IsOpen Then Write_OTP_CTRL()
            NotifyPropertyChanged("OTP_CUR")
        End Set
    End Property

    ''' <summary>
    ''' OTP_READ and OTP_EN go through Read_OTP_CTRL and Write_OTP_CTRL, so they are fields of
    ''' OTP_CTRL alongside those mapped above. They follow the same cache and write rules.
    ''' </summary>
    Public Overridable Property OTP_READ() As UShort
        Get
            If IoInterface.IsOpen Then Read_OTP_CTRL()
            NotifyPropertyRead("OTP_READ")
            Return pvt_OTP_READ
        End Get
        Set(ByVal value As UShort)
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then Read_OTP_CTRL()
            pvt_OTP_READ = value
            If IoInterface.IsOpen Then Write_OTP_CTRL()
            NotifyPropertyChanged("OTP_READ")
        End Set
    End Property

    ''' <summary>
    ''' Like the other OTP_CTRL fields, OTP_EN stays cached after the write. It is resent whenever
    ''' another OTP_CTRL field is set with READ_MODIFY_WRITE off.
    ''' </summary>
    Public Overridable Property OTP_EN() As UShort
        Get
            If IoInterface.IsOpen Then Read_OTP_CTRL()
            NotifyPropertyRead("OTP_EN")
            Return pvt_OTP_EN
        End Get
        Set(ByVal value As UShort)
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then Read_OTP_CTRL()
            pvt_OTP_EN = value
            If IoInterface.IsOpen Then Write_OTP_CTRL()
            NotifyPropertyChanged("OTP_EN")
        End Set
    End Property


    'BEGIN Partial Class injection for REG_PCM_CTRL and 6 Register Field(s):
    '    PCM_CTRL_REG15_14_RSV      -> REG_PCM_CTRL.RSV

    Public Overridable ReadOnly Property RSV_PCM_CTRL() As UShort
        Get
            ' Read-only like RSV_OPT_CTRL. The cached value changes when Read_PCM_CTRL runs, which
            ' any PCM_CTRL get or read-modify-write set triggers.
            If IoInterface.IsOpen Then Read_PCM_CTRL()
            NotifyPropertyRead("RSV_PCM_CTRL")
            Return pvt_RSV_PCM_CTRL
        End Get
    End Property

    '    PCM_CTRL_REG13_10_PCM_CLK_DIV -> REG_PCM_CTRL.PCM_CLK_DIV

    Public Overridable Property PCM_CLK_DIV() As UShort
        Get
            If IoInterface.IsOpen Then Read_PCM_CTRL()
            NotifyPropertyRead("PCM_CLK_DIV")
            Return pvt_PCM_CLK_DIV
        End Get
        Set(ByVal value As UShort)
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then Read_PCM_CTRL()
            ' PCM_CLK_DIV shares PCM_CTRL with PCM_START. The PCM_START setter resets its cache to
            ' 0 after each write, so a later PCM_CLK_DIV write with READ_MODIFY_WRITE off sends
            ' PCM_START as 0.
            pvt_PCM_CLK_DIV = value
            If IoInterface.IsOpen Then Write_PCM_CTRL()
            NotifyPropertyChanged("PCM_CLK_DIV")
        End Set
    End Property

    '    PCM_CTRL_REG9_PCM_CH_SEL   -> REG_PCM_CTRL.PCM_CH_SEL

    Public Overridable Property PCM_CH_SEL() As UShort
        Get
            If IoInterface.IsOpen Then Read_PCM_CTRL()
            NotifyPropertyRead("PCM_CH_SEL")
            Return pvt_PCM_CH_SEL
        End Get
        Set(ByVal value As UShort)
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then Read_PCM_CTRL()
            ' With READ_MODIFY_WRITE on, the read first loads PCM_START from the device. Whatever
            ' the device reports for it is written back along with PCM_CH_SEL.
            pvt_PCM_CH_SEL = value
            If IoInterface.IsOpen Then Write_PCM_CTRL()
            NotifyPropertyChanged("PCM_CH_SEL")
        End Set
    End Property

    '    PCM_CTRL_REG8_2_RSV        -> REG_PCM_CTRL.RSV
    '    PCM_CTRL_REG1_PCM_START    -> REG_PCM_CTRL.PCM_START

    Public Overridable Property PCM_START() As UShort
        Get
            ' When the interface is open, the get returns what the device reports for PCM_START.
            ' When it is closed, it returns the cache, which the setter below leaves at 0.
            If IoInterface.IsOpen Then Read_PCM_CTRL()
            NotifyPropertyRead("PCM_START")
            Return pvt_PCM_START
        End Get
        Set(ByVal value As UShort)
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then Read_PCM_CTRL()
            ' The value must be in the cache before Write_PCM_CTRL, because the write builds the
            ' register from the cached fields.
            pvt_PCM_START = value
            If IoInterface.IsOpen Then Write_PCM_CTRL()
            ' Cleared right after the write so the cached start request is not resent by later
            ' PCM_CTRL writes from the other setters. Example with the interface open: setting
            ' PCM_START=1 reads the register if READ_MODIFY_WRITE is on, caches 1, writes the
            ' register with 1, then caches 0. With the interface closed, the 1 is cached and
            ' cleared without any write, so the request is dropped.
            pvt_PCM_START = 0
            ' Listeners are told after the reset. A read-back while closed therefore sees 0, not
            ' the value set.
            NotifyPropertyChanged("PCM_START")
        End Set
    End Property


    'BEGIN Partial Class injection for REG_SPARE1 and 2 Register Field(s):
    '    SPARE1_REG15_6_RSV         -> REG_SPARE1.RSV_SPARE1

    Public Overridable Property RSV_SPARE1() As UShort
        Get
            If IoInterface.IsOpen Then Read_SPARE1()
            NotifyPropertyRead("RSV_SPARE1")
            Return pvt_RSV_SPARE1
        End Get
        Set(ByVal value As UShort)
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then Read_SPARE1()
            pvt_RSV_SPARE1 = value
            ' The register is sent whenever the interface is open, even if value equals the cached
            ' one. No change check is made before writing.
            If IoInterface.IsOpen Then Write_SPARE1()
            NotifyPropertyChanged("RSV_SPARE1")
        End Set
    End Property


    'BEGIN Partial Class injection for REG_SPARE2 and 2 Register Field(s):
    '    SPARE2_REG15_6_RSV         -> REG_SPARE2.RSV_SPARE2

    Public Overridable Property RSV_SPARE2() As UShort
        Get
            ' A get while open replaces pvt_RSV_SPARE2 with the device's value. That discards a
            ' value set while the interface was closed and never written.
            If IoInterface.IsOpen Then Read_SPARE2()
            NotifyPropertyRead("RSV_SPARE2")
            Return pvt_RSV_SPARE2
        End Get
        Set(ByVal value As UShort)
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then Read_SPARE2()
            pvt_RSV_SPARE2 = value
            If IoInterface.IsOpen Then Write_SPARE2()
            NotifyPropertyChanged("RSV_SPARE2")
        End Set
    End Property


    'BEGIN Partial Class injection for REG_DATA_PCM1 and 2 Register Field(s):
    '    DATA_PCM1_REG15_12_RSV     -> REG_DATA_PCM1.RSV_PCM_DATA_1

    Public Overridable ReadOnly Property RSV_PCM_DATA_1() As UShort
        Get
            ' The PCM data registers have getters only. Each get calls Read_DATA_PCM1 afresh, so
            ' the reserved part and DATA_CH1 fetched by two gets can come from two different
            ' reads.
            If IoInterface.IsOpen Then Read_DATA_PCM1()
            NotifyPropertyRead("RSV_PCM_DATA_1")
            Return pvt_RSV_PCM_DATA_1
        End Get
    End Property

    '    DATA_PCM1_REG11_0_CH1      -> REG_DATA_PCM1.DATA_CH1

    Public Overridable ReadOnly Property DATA_CH1() As UShort
        Get
            ' DATA_CH1 is returned as the raw cached UShort. No scaling or sign handling is
            ' applied here.
            If IoInterface.IsOpen Then Read_DATA_PCM1()
            NotifyPropertyRead("DATA_CH1")
            Return pvt_DATA_CH1
        End Get
    End Property


    'BEGIN Partial Class injection for REG_DATA_PCM2 and 2 Register Field(s):
    '    DATA_PCM2_REG15_12_RSV     -> REG_DATA_PCM2.RSV_PCM_DATA_2

    Public Overridable ReadOnly Property RSV_PCM_DATA_2() As UShort
        Get
            ' Same one-read-per-get pattern for DATA_PCM2. Reading the reserved part and DATA_CH2
            ' costs two Read_DATA_PCM2 calls.
            If IoInterface.IsOpen Then Read_DATA_PCM2()
            NotifyPropertyRead("RSV_PCM_DATA_2")
            Return pvt_RSV_PCM_DATA_2
        End Get
    End Property

    '    DATA_PCM2_REG11_0_CH2      -> REG_DATA_PCM2.DATA_CH2

    Public Overridable ReadOnly Property DATA_CH2() As UShort
        Get
            ' With the interface closed, DATA_CH2 returns the sample cached by the last
            ' Read_DATA_PCM2, however old.
            If IoInterface.IsOpen Then Read_DATA_PCM2()
            NotifyPropertyRead("DATA_CH2")
            Return pvt_DATA_CH2
        End Get
    End Property


    'BEGIN Partial Class injection for REG_DATA_PCM3 and 2 Register Field(s):
    '    DATA_PCM3_REG15_12_RSV     -> REG_DATA_PCM3.RSV_PCM_DATA_3

    Public Overridable ReadOnly Property RSV_PCM_DATA_3() As UShort
        Get
            ' DATA_PCM3 follows the same pattern. Reading all three channels takes three separate
            ' register reads, so the channels are not sampled together.
            If IoInterface.IsOpen Then Read_DATA_PCM3()
            NotifyPropertyRead("RSV_PCM_DATA_3")
            Return pvt_RSV_PCM_DATA_3
        End Get
    End Property

    '    DATA_PCM3_REG11_0_CH3      -> REG_DATA_PCM3.DATA_CH3

    Public Overridable ReadOnly Property DATA_CH3() As UShort
        Get
            ' NotifyPropertyRead still fires when the interface is closed and no read took place.
            If IoInterface.IsOpen Then Read_DATA_PCM3()
            NotifyPropertyRead("DATA_CH3")
            Return pvt_DATA_CH3
        End Get
    End Property


    'BEGIN Partial Class injection for REG_DATA_OTP1 and 2 Register Field(s):
    '    DATA_OTP1_REG15_8_DATA_OTP_REG1 -> REG_DATA_OTP1.DATA_OTP_REG1

    Public Overridable ReadOnly Property DATA_OTP_REG1() As UShort
        Get
            ' DATA_OTP1 holds two OTP readback fields. Reading DATA_OTP_REG1 and DATA_OTP_REG0
            ' costs two Read_DATA_OTP1 calls, one per get.
            If IoInterface.IsOpen Then Read_DATA_OTP1()
            NotifyPropertyRead("DATA_OTP_REG1")
            Return pvt_DATA_OTP_REG1
        End Get
    End Property

    '    DATA_OTP1_REG7_0_DATA_OTP_REG0 -> REG_DATA_OTP1.DATA_OTP_REG0

    Public Overridable ReadOnly Property DATA_OTP_REG0() As UShort
        Get
            If IoInterface.IsOpen Then Read_DATA_OTP1()
            NotifyPropertyRead("DATA_OTP_REG0")
            Return pvt_DATA_OTP_REG0
        End Get
    End Property


    'BEGIN Partial Class injection for REG_DATA_OTP2 and 2 Register Field(s):
    '    DATA_OTP2_REG15_8_DATA_OTP_REG3 -> REG_DATA_OTP2.DATA_OTP_REG3

    Public Overridable ReadOnly Property DATA_OTP_REG3() As UShort
        Get
            ' DATA_OTP2 pairs DATA_OTP_REG3 with DATA_OTP_REG2. Each getter reads the register
            ' itself and does not reuse the other's read.
            If IoInterface.IsOpen Then Read_DATA_OTP2()
            NotifyPropertyRead("DATA_OTP_REG3")
            Return pvt_DATA_OTP_REG3
        End Get
    End Property

    '    DATA_OTP2_REG7_0_DATA_OTP_REG2 -> REG_DATA_OTP2.DATA_OTP_REG2

    Public Overridable ReadOnly Property DATA_OTP_REG2() As UShort
        Get
            ' With the interface closed, both DATA_OTP2 getters return the values from the last
            ' read, so they persist across a close.
            If IoInterface.IsOpen Then Read_DATA_OTP2()
            NotifyPropertyRead("DATA_OTP_REG2")
            Return pvt_DATA_OTP_REG2
        End Get
    End Property


    'BEGIN Partial Class injection for REG_DATA_OTP3 and 2 Register Field(s):
    '    DATA_OTP3_REG15_8_DATA_OTP_REG5 -> REG_DATA_OTP3.DATA_OTP_REG5

    Public Overridable ReadOnly Property DATA_OTP_REG5() As UShort
        Get
            ' DATA_OTP3 carries DATA_OTP_REG5 and DATA_OTP_REG4, read the same way.
            If IoInterface.IsOpen Then Read_DATA_OTP3()
            NotifyPropertyRead("DATA_OTP_REG5")
            Return pvt_DATA_OTP_REG5
        End Get
    End Property

    '    DATA_OTP3_REG7_0_DATA_OTP_REG4 -> REG_DATA_OTP3.DATA_OTP_REG4

    Public Overridable ReadOnly Property DATA_OTP_REG4() As UShort
        Get
            If IoInterface.IsOpen Then Read_DATA_OTP3()
            NotifyPropertyRead("DATA_OTP_REG4")
            Return pvt_DATA_OTP_REG4
        End Get
    End Property


    'BEGIN Partial Class injection for REG_DATA_OTP4 and 2 Register Field(s):
    '    DATA_OTP4_REG15_8_DATA_OTP_REG7 -> REG_DATA_OTP4.DATA_OTP_REG7

    Public Overridable ReadOnly Property DATA_OTP_REG7() As UShort
        Get
            ' DATA_OTP4 carries DATA_OTP_REG7 and DATA_OTP_REG6. There is no setter; these caches
            ' are changed by Read_DATA_OTP4.
            If IoInterface.IsOpen Then Read_DATA_OTP4()
            NotifyPropertyRead("DATA_OTP_REG7")
            Return pvt_DATA_OTP_REG7
        End Get
    End Property

    '    DATA_OTP4_REG7_0_DATA_OTP_REG6 -> REG_DATA_OTP4.DATA_OTP_REG6

    Public Overridable ReadOnly Property DATA_OTP_REG6() As UShort
        Get
            If IoInterface.IsOpen Then Read_DATA_OTP4()
            NotifyPropertyRead("DATA_OTP_REG6")
            Return pvt_DATA_OTP_REG6
        End Get
    End Property


    'BEGIN Partial Class injection for REG_DATA_OTP5 and 2 Register Field(s):
    '    DATA_OTP5_REG15_8_DATA_OTP_REG9 -> REG_DATA_OTP5.DATA_OTP_REG9

    Public Overridable ReadOnly Property DATA_OTP_REG9() As UShort
        Get
            ' DATA_OTP5 carries DATA_OTP_REG9 and DATA_OTP_REG8.
            If IoInterface.IsOpen Then Read_DATA_OTP5()
            NotifyPropertyRead("DATA_OTP_REG9")
            Return pvt_DATA_OTP_REG9
        End Get
    End Property

    '    DATA_OTP5_REG7_0_DATA_OTP_REG8 -> REG_DATA_OTP5.DATA_OTP_REG8

    Public Overridable ReadOnly Property DATA_OTP_REG8() As UShort
        Get
            If IoInterface.IsOpen Then Read_DATA_OTP5()
            NotifyPropertyRead("DATA_OTP_REG8")
            Return pvt_DATA_OTP_REG8
        End Get
    End Property


    'BEGIN Partial Class injection for REG_DATA_OTP6 and 2 Register Field(s):
    '    DATA_OTP6_REG15_8_DATA_OTP_REG11 -> REG_DATA_OTP6.DATA_OTP_REG11

    Public Overridable ReadOnly Property DATA_OTP_REG11() As UShort
        Get
            ' DATA_OTP6 carries DATA_OTP_REG11 and DATA_OTP_REG10.
            If IoInterface.IsOpen Then Read_DATA_OTP6()
            NotifyPropertyRead("DATA_OTP_REG11")
            Return pvt_DATA_OTP_REG11
        End Get
    End Property

    '    DATA_OTP6_REG7_0_DATA_OTP_REG10 -> REG_DATA_OTP6.DATA_OTP_REG10

    Public Overridable ReadOnly Property DATA_OTP_REG10() As UShort
        Get
            If IoInterface.IsOpen Then Read_DATA_OTP6()
            NotifyPropertyRead("DATA_OTP_REG10")
            Return pvt_DATA_OTP_REG10
        End Get
    End Property


    'BEGIN Partial Class injection for REG_DATA_OTP7 and 2 Register Field(s):
    '    DATA_OTP7_REG15_8_DATA_OTP_REG13 -> REG_DATA_OTP7.DATA_OTP_REG13

    Public Overridable ReadOnly Property DATA_OTP_REG13() As UShort
        Get
            ' DATA_OTP7 carries DATA_OTP_REG13 and DATA_OTP_REG12.
            If IoInterface.IsOpen Then Read_DATA_OTP7()
            NotifyPropertyRead("DATA_OTP_REG13")
            Return pvt_DATA_OTP_REG13
        End Get
    End Property

    '    DATA_OTP7_REG7_0_DATA_OTP_REG12 -> REG_DATA_OTP7.DATA_OTP_REG12

    Public Overridable ReadOnly Property DATA_OTP_REG12() As UShort
        Get
            If IoInterface.IsOpen Then Read_DATA_OTP7()
            NotifyPropertyRead("DATA_OTP_REG12")
            Return pvt_DATA_OTP_REG12
        End Get
    End Property


    'BEGIN Partial Class injection for REG_DATA_OTP8 and 2 Register Field(s):
    '    DATA_OTP8_REG15_8_DATA_OTP_REG15 -> REG_DATA_OTP8.DATA_OTP_REG15

    Public Overridable ReadOnly Property DATA_OTP_REG15() As UShort
        Get
            ' DATA_OTP8 carries DATA_OTP_REG15 and DATA_OTP_REG14. Reading all sixteen OTP fields
            ' through these properties takes sixteen register reads.
            If IoInterface.IsOpen Then Read_DATA_OTP8()
            NotifyPropertyRead("DATA_OTP_REG15")
            Return pvt_DATA_OTP_REG15
        End Get
    End Property

    '    DATA_OTP8_REG7_0_DATA_OTP_REG14 -> REG_DATA_OTP8.DATA_OTP_REG14

    Public Overridable ReadOnly Property DATA_OTP_REG14() As UShort
        Get
            If IoInterface.IsOpen Then Read_DATA_OTP8()
            NotifyPropertyRead("DATA_OTP_REG14")
            Return pvt_DATA_OTP_REG14
        End Get
    End Property


    'BEGIN Partial Class injection for REG_ENV and 13 Register Field(s):
    '    ENV_REG15_13_RSV           -> REG_ENV.RSV_ENV_15_13

    Public Overridable Property RSV_ENV_15_13() As UShort
        Get
            ' ENV's upper reserved field is writable, unlike the reserved fields of OTP_CTRL and
            ' PCM_CTRL. Every write of any ENV field resends it from the cache.
            If IoInterface.IsOpen Then Read_ENV()
            NotifyPropertyRead("RSV_ENV_15_13")
            Return pvt_RSV_ENV_15_13
        End Get
        Set(ByVal value As UShort)
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then Read_ENV()
            pvt_RSV_ENV_15_13 = value
            If IoInterface.IsOpen Then Write_ENV()
            NotifyPropertyChanged("RSV_ENV_15_13")
        End Set
    End Property

    '    ENV_REG12_TXV_PA_EN        -> REG_ENV.TXV_PA_EN

    Public Overridable Property TXV_PA_EN() As UShort
        Get
            ' ENV holds the TXV_ and RXV_ enable fields below. Each get of one of them is a full
            ' ENV read, and each set sends every enable.
            If IoInterface.IsOpen Then Read_ENV()
            NotifyPropertyRead("TXV_PA_EN")
            Return pvt_TXV_PA_EN
        End Get
        Set(ByVal value As UShort)
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then Read_ENV()
            pvt_TXV_PA_EN = value
            If IoInterface.IsOpen Then Write_ENV()
            NotifyPropertyChanged("TXV_PA_EN")
        End Set
    End Property

    '    ENV_REG11_TXV_DA_EN        -> REG_ENV.TXV_DA_EN

    Public Overridable Property TXV_DA_EN() As UShort
        Get
            If IoInterface.IsOpen Then Read_ENV()
            NotifyPropertyRead("TXV_DA_EN")
            Return pvt_TXV_DA_EN
        End Get
        Set(ByVal value As UShort)
            ' Turning on two enables takes two writes of ENV. The device sees only the first
            ' change until the second setter runs.
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then Read_ENV()
            pvt_TXV_DA_EN = value
            If IoInterface.IsOpen Then Write_ENV()
            NotifyPropertyChanged("TXV_DA_EN")
        End Set
    End Property

    '    ENV_REG10_TXV_PS_EN        -> REG_ENV.TXV_PS_EN

    Public Overridable Property TXV_PS_EN() As UShort
        Get
            If IoInterface.IsOpen Then Read_ENV()
            NotifyPropertyRead("TXV_PS_EN")
            Return pvt_TXV_PS_EN
        End Get
        Set(ByVal value As UShort)
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then Read_ENV()
            pvt_TXV_PS_EN = value
            If IoInterface.IsOpen Then Write_ENV()
            NotifyPropertyChanged("TXV_PS_EN")
        End Set
    End Property

    '    ENV_REG9_TXV_VGA2_EN       -> REG_ENV.TXV_VGA2_EN

    Public Overridable Property TXV_VGA2_EN() As UShort
        Get
            If IoInterface.IsOpen Then Read_ENV()
            NotifyPropertyRead("TXV_VGA2_EN")
            Return pvt_TXV_VGA2_EN
        End Get
        Set(ByVal value As UShort)
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then Read_ENV()
            pvt_TXV_VGA2_EN = value
            If IoInterface.IsOpen Then Write_ENV()
            NotifyPropertyChanged("TXV_VGA2_EN")
        End Set
    End Property

    '    ENV_REG8_TXV_VGA1_EN       -> REG_ENV.TXV_VGA1_EN

    Public Overridable Property TXV_VGA1_EN() As UShort
        Get
            If IoInterface.IsOpen Then Read_ENV()
            NotifyPropertyRead("TXV_VGA1_EN")
            Return pvt_TXV_VGA1_EN
        End Get
        Set(ByVal value As UShort)
            ' With READ_MODIFY_WRITE off and a stale cache, setting TXV_VGA1_EN can also switch
            ' other ENV enables to their cached states.
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then Read_ENV()
            pvt_TXV_VGA1_EN = value
            If IoInterface.IsOpen Then Write_ENV()
            NotifyPropertyChanged("TXV_VGA1_EN")
        End Set
    End Property

    '    ENV_REG7_4_RSV             -> REG_ENV.RSV_ENV_7_4

    Public Overridable Property RSV_ENV_7_4() As UShort
        Get
            If IoInterface.IsOpen Then Read_ENV()
            NotifyPropertyRead("RSV_ENV_7_4")
            Return pvt_RSV_ENV_7_4
        End Get
        Set(ByVal value As UShort)
            ' The middle reserved field of ENV is writable too. It is written from the cache along
            ' with every ENV field.
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then Read_ENV()
            pvt_RSV_ENV_7_4 = value
            If IoInterface.IsOpen Then Write_ENV()
            NotifyPropertyChanged("RSV_ENV_7_4")
        End Set
    End Property

    '    ENV_REG3_RXV_LNA1_EN       -> REG_ENV.RXV_LNA1_EN

    Public Overridable Property RXV_LNA1_EN() As UShort
        Get
            If IoInterface.IsOpen Then Read_ENV()
            NotifyPropertyRead("RXV_LNA1_EN")
            Return pvt_RXV_LNA1_EN
        End Get
        Set(ByVal value As UShort)
            ' RXV_LNA1_EN is written through the same whole-register Write_ENV as the TXV_
            ' enables, so the receive and transmit enables are always sent together.
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then Read_ENV()
            pvt_RXV_LNA1_EN = value
            If IoInterface.IsOpen Then Write_ENV()
            NotifyPropertyChanged("RXV_LNA1_EN")
        End Set
    End Property

    '    ENV_REG2_RXV_LNA2_EN       -> REG_ENV.RXV_LNA2_EN

    Public Overridable Property RXV_LNA2_EN() As UShort
        Get
            If IoInterface.IsOpen Then Read_ENV()
            NotifyPropertyRead("RXV_LNA2_EN")
            Return pvt_RXV_LNA2_EN
        End Get
        Set(ByVal value As UShort)
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then Read_ENV()
            pvt_RXV_LNA2_EN = value
            If IoInterface.IsOpen Then Write_ENV()
            NotifyPropertyChanged("RXV_LNA2_EN")
        End Set
    End Property

    '    ENV_REG1_RXV_PS_EN         -> REG_ENV.RXV_PS_EN

    Public Overridable Property RXV_PS_EN() As UShort
        Get
            If IoInterface.IsOpen Then Read_ENV()
            NotifyPropertyRead("RXV_PS_EN")
            Return pvt_RXV_PS_EN
        End Get
        Set(ByVal value As UShort)
            ' The read-before-write here also refreshes the cached TXV_ enables, so they are not
            ' rewritten from stale values.
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then Read_ENV()
            pvt_RXV_PS_EN = value
            If IoInterface.IsOpen Then Write_ENV()
            NotifyPropertyChanged("RXV_PS_EN")
        End Set
    End Property

    '    ENV_REG0_RXV_VGA_EN        -> REG_ENV.RXV_VGA_EN

    Public Overridable Property RXV_VGA_EN() As UShort
        Get
            If IoInterface.IsOpen Then Read_ENV()
            NotifyPropertyRead("RXV_VGA_EN")
            Return pvt_RXV_VGA_EN
        End Get
        Set(ByVal value As UShort)
            ' The last ENV field; it follows the same get-refresh and set-then-write sequence as
            ' the others.
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then Read_ENV()
            pvt_RXV_VGA_EN = value
            If IoInterface.IsOpen Then Write_ENV()
            NotifyPropertyChanged("RXV_VGA_EN")
        End Set
    End Property


    'BEGIN Partial Class injection for REG_RXV_LNA and 10 Register Field(s):
    '    RXV_LNA_REG15_14_RSV       -> REG_RXV_LNA.RSV_RXV_LNA

    Public Overridable Property RSV_RXV_LNA() As UShort
        Get
            ' The reserved field of RXV_LNA is writable. It is resent from the cache with every
            ' RXV_LNA write.
            If IoInterface.IsOpen Then Read_RXV_LNA()
            NotifyPropertyRead("RSV_RXV_LNA")
            Return pvt_RSV_RXV_LNA
        End Get
        Set(ByVal value As UShort)
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then Read_RXV_LNA()
            pvt_RSV_RXV_LNA = value
            If IoInterface.IsOpen Then Write_RXV_LNA()
            NotifyPropertyChanged("RSV_RXV_LNA")
        End Set
    End Property

    '    RXV_LNA_REG13_12_RXV_LNA2_PT -> REG_RXV_LNA.RXV_LNA2_PT

    Public Overridable Property RXV_LNA2_PT() As UShort
        Get
            If IoInterface.IsOpen Then Read_RXV_LNA()
            NotifyPropertyRead("RXV_LNA2_PT")
            Return pvt_RXV_LNA2_PT
        End Get
        Set(ByVal value As UShort)
            ' RXV_LNA2_PT and RXV_LNA2_BIAS are separate properties in RXV_LNA. Setting both takes
            ' two register writes, in call order.
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then Read_RXV_LNA()
            pvt_RXV_LNA2_PT = value
            If IoInterface.IsOpen Then Write_RXV_LNA()
            NotifyPropertyChanged("RXV_LNA2_PT")
        End Set
    End Property

    '    RXV_LNA_REG11_10_RXV_LNA2_BIAS -> REG_RXV_LNA.RXV_LNA2_BIAS

    Public Overridable Property RXV_LNA2_BIAS() As UShort
        Get
            If IoInterface.IsOpen Then Read_RXV_LNA()
            NotifyPropertyRead("RXV_LNA2_BIAS")
            Return pvt_RXV_LNA2_BIAS
        End Get
        Set(ByVal value As UShort)
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then Read_RXV_LNA()
            pvt_RXV_LNA2_BIAS = value
            If IoInterface.IsOpen Then Write_RXV_LNA()
            NotifyPropertyChanged("RXV_LNA2_BIAS")
        End Set
    End Property

    '    RXV_LNA_REG9_8_RXV_LNA1_PT -> REG_RXV_LNA.RXV_LNA1_PT

    Public Overridable Property RXV_LNA1_PT() As UShort
        Get
            If IoInterface.IsOpen Then Read_RXV_LNA()
            NotifyPropertyRead("RXV_LNA1_PT")
            Return pvt_RXV_LNA1_PT
        End Get
        Set(ByVal value As UShort)
            ' RXV_LNA1_PT and RXV_LNA1_BIAS share RXV_LNA with the LNA2 fields. Changing one
            ' re-sends the others from the cache, refreshed first only when READ_MODIFY_WRITE is
            ' on.
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then Read_RXV_LNA()
            pvt_RXV_LNA1_PT = value
            If IoInterface.IsOpen Then Write_RXV_LNA()
            NotifyPropertyChanged("RXV_LNA1_PT")
        End Set
    End Property

    '    RXV_LNA_REG7_6_RXV_LNA1_BIAS -> REG_RXV_LNA.RXV_LNA1_BIAS

    Public Overridable Property RXV_LNA1_BIAS() As UShort
        Get
            If IoInterface.IsOpen Then Read_RXV_LNA()
            NotifyPropertyRead("RXV_LNA1_BIAS")
            Return pvt_RXV_LNA1_BIAS
        End Get
        Set(ByVal value As UShort)
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then Read_RXV_LNA()
            pvt_RXV_LNA1_BIAS = value
            If IoInterface.IsOpen Then Write_RXV_LNA()
            NotifyPropertyChanged("RXV_LNA1_BIAS")
        End Set
    End Property

    '    RXV_LNA_REG5_RXV_LINMODE   -> REG_RXV_LNA.RXV_LINMODE

    Public Overridable Property RXV_LINMODE() As UShort
        Get
            If IoInterface.IsOpen Then Read_RXV_LNA()
            NotifyPropertyRead("RXV_LINMODE")
            Return pvt_RXV_LINMODE
        End Get
        Set(ByVal value As UShort)
            ' RXV_LINMODE and RXV_LINMODE_EXTPINEN are separate properties in RXV_LNA, each set
            ' being its own write of the whole register.
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then Read_RXV_LNA()
            pvt_RXV_LINMODE = value
            If IoInterface.IsOpen Then Write_RXV_LNA()
            NotifyPropertyChanged("RXV_LINMODE")
        End Set
    End Property

    '    RXV_LNA_REG4_RXV_LINMODE_EXTPINEN -> REG_RXV_LNA.RXV_LINMODE_EXTPINEN

    Public Overridable Property RXV_LINMODE_EXTPINEN() As UShort
        Get
            If IoInterface.IsOpen Then Read_RXV_LNA()
            NotifyPropertyRead("RXV_LINMODE_EXTPINEN")
            Return pvt_RXV_LINMODE_EXTPINEN
        End Get
        Set(ByVal value As UShort)
            ' As with the other RXV_LNA fields, the read comes before the assignment so the new
            ' value is not overwritten by the device's old one.
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then Read_RXV_LNA()
            pvt_RXV_LINMODE_EXTPINEN = value
            If IoInterface.IsOpen Then Write_RXV_LNA()
            NotifyPropertyChanged("RXV_LINMODE_EXTPINEN")
        End Set
    End Property


    'BEGIN Partial Class injection for REG_RXV_PS_VGA and 4 Register Field(s):
    '    RXV_PS_VGA_REG15_8_RSV     -> REG_RXV_PS_VGA.RSV_RXV_PS_VGA

    Public Overridable Property RSV_RXV_PS_VGA() As UShort
        Get
            ' The reserved part of RXV_PS_VGA is writable. It is resent with every RXV_PS_VGA
            ' write.
            If IoInterface.IsOpen Then Read_RXV_PS_VGA()
            NotifyPropertyRead("RSV_RXV_PS_VGA")
            Return pvt_RSV_RXV_PS_VGA
        End Get
        Set(ByVal value As UShort)
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then Read_RXV_PS_VGA()
            pvt_RSV_RXV_PS_VGA = value
            If IoInterface.IsOpen Then Write_RXV_PS_VGA()
            NotifyPropertyChanged("RSV_RXV_PS_VGA")
        End Set
    End Property

    '    RXV_PS_VGA_REG4_3_RXV_VGA_PT -> REG_RXV_PS_VGA.RXV_VGA_PT

    Public Overridable Property RXV_VGA_PT() As UShort
        Get
            If IoInterface.IsOpen Then Read_RXV_PS_VGA()
            NotifyPropertyRead("RXV_VGA_PT")
            Return pvt_RXV_VGA_PT
        End Get
        Set(ByVal value As UShort)
            ' RXV_VGA_PT and RXV_VGA_BIAS share RXV_PS_VGA. Setting both takes two writes, in the
            ' order the setters are called.
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then Read_RXV_PS_VGA()
            pvt_RXV_VGA_PT = value
            If IoInterface.IsOpen Then Write_RXV_PS_VGA()
            NotifyPropertyChanged("RXV_VGA_PT")
        End Set
    End Property

    '    RXV_PS_VGA_REG2_0_RXV_VGA_BIAS -> REG_RXV_PS_VGA.RXV_VGA_BIAS

    Public Overridable Property RXV_VGA_BIAS() As UShort
        Get
            If IoInterface.IsOpen Then Read_RXV_PS_VGA()
            NotifyPropertyRead("RXV_VGA_BIAS")
            Return pvt_RXV_VGA_BIAS
        End Get
        Set(ByVal value As UShort)
            ' RXV_VGA_BIAS is cached without a range check. The next get while open returns the
            ' device's decoded value instead.
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then Read_RXV_PS_VGA()
            pvt_RXV_VGA_BIAS = value
            If IoInterface.IsOpen Then Write_RXV_PS_VGA()
            NotifyPropertyChanged("RXV_VGA_BIAS")
        End Set
    End Property

    '    RXV_PS_VGA_REG6_5_RSV      -> REG_RXV_PS_VGA.RSV_RXV_6_5

    Public Overridable Property RSV_RXV_6_5() As UShort
        Get
            If IoInterface.IsOpen Then Read_RXV_PS_VGA()
            NotifyPropertyRead("RSV_RXV_6_5")
            Return pvt_RSV_RXV_6_5
        End Get
        Set(ByVal value As UShort)
            ' The second reserved field of RXV_PS_VGA is writable as well, so a caller can change
            ' it through the same read, cache and write sequence.
            If READ_MODIFY_WRITE And IoInterface.IsOpen Then Read_RXV_PS_VGA()
            pvt_RSV_RXV_6_5 = value
            If IoInterface.IsOpen Then Write_RXV_PS_VGA()
            NotifyPropertyChanged("RSV_RXV_6_5")
        End Set
    End Property

End Class
