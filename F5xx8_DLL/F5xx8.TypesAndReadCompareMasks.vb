' Holds shared setup for the F5xx8 class: fields holding `System.Type` objects, a table of known
' device identities, read-only UInt32 mask properties, two SPI delay settings and a list of
' register property names. DefineTypes must run before any of the `_TYPE` fields are read, because
' each one stays Nothing until that routine assigns it. DefineDeviceStructures rebuilds the
' DEVICES array from scratch each time it is called, and it can be overridden to supply a
' different table. The mask properties have getters only, so their values can change only from
' code inside the class. Within this file their backing fields are only read, never written. The
' SPI delay settings and the name list are plain stored values with no checks on what they hold.
Imports System.ComponentModel

Partial Public Class F5xx8
    Implements INotifyPropertyChanged

#Region "List of Variable Types"

    ''' <summary>
    ''' Each `_TYPE` field caches a `Type` object so that later code can compare a value's type
    ''' against it. All of them are Nothing until DefineTypes runs, so any comparison made before
    ''' that will not match a real type.
    ''' </summary>
    Protected BOOLEAN_TYPE As Type
    Protected BYTE_TYPE As Type

    ''' <summary>
    ''' In VB, `UShort` and `UInt16` name the same runtime type. Once DefineTypes has run,
    ''' `USHORT_TYPE Is UINT16_TYPE` is True, so code that checks both fields in turn will match on
    ''' whichever check comes first.
    ''' </summary>
    Protected USHORT_TYPE As Type
    Protected SHORT_TYPE As Type
    ''' <summary>
    ''' `Short` and `Int16` are the same type, and so are `UShort` and `UInt16`, so these four
    ''' fields hold only two distinct Type objects. A Select Case on these fields with a Case for
    ''' each of them would never reach the later duplicate.
    ''' </summary>
    Protected UINT16_TYPE As Type
    Protected INT16_TYPE As Type
    Protected UINT32_TYPE As Type
    Protected INT32_TYPE As Type
    ''' <summary>
    ''' The 64-bit pair, the unsigned `ULong` and the signed `Long`. These are distinct from the
    ''' 16-bit and 32-bit entries, so values of these types need their own handling.
    ''' </summary>
    Protected UINT64_TYPE As Type
    Protected INT64_TYPE As Type
    ''' <summary>
    ''' `Integer` is `Int32` in VB, so after DefineTypes `INTEGER_TYPE` holds the same Type as
    ''' `INT32_TYPE`. The integer fields therefore hold only six distinct types: Byte, 16-bit
    ''' signed, 16-bit unsigned, 32-bit signed, 32-bit unsigned and the 64-bit pair.
    ''' </summary>
    Protected INTEGER_TYPE As Type

    ''' <summary>
    ''' These are the three non-integer numeric types, each a distinct runtime type. `DECIMAL_TYPE`
    ''' matches the type of `SpiDelayMs`, which is declared further down.
    ''' </summary>
    Protected DOUBLE_TYPE As Type
    Protected SINGLE_TYPE As Type
    Protected DECIMAL_TYPE As Type

    ''' <summary>
    ''' Builds the table of device identities that DEVICES holds. Each entry is a DeviceOptions
    ''' whose ID_CLASS, ID_FREQ, METAL_REV, BASE_REV and VARIANTS values are tied to one
    ''' DEVICE_TYPE. Because the routine is Overridable, a derived class can supply its own table,
    ''' and it should size DEVICES itself in the same way as this one does.
    ''' </summary>
    Protected Overridable Sub DefineDeviceStructures()
        ' `ReDim DEVICES(2)` gives upper bound 2, which means three slots, indices 0 to 2. It does
        ' not use Preserve, so any array DEVICES held before is discarded, and every slot starts
        ' as Nothing until the assignments below fill it.
        ReDim DEVICES(2)

        ' Entry 0 has ID_CLASS 0, ID_FREQ 0, METAL_REV 0 and BASE_REV 3, and maps to `F5268_2P5`.
        DEVICES(0) = New DeviceOptions() With
        {
            .ID_CLASS = 0,
            .ID_FREQ = 0,
            .METAL_REV = 0,
            .BASE_REV = 3,
            .VARIANTS = 0, 'Should be variant = 0, but need to override for test.
            .DEVICE_TYPE = DEVICE.F5268_2P5
        }

        ' Entry 1 differs from entry 0 only in BASE_REV, which is 4 here instead of 3, and it maps
        ' to the same `F5268_2P5` type. As a result, two base revisions resolve to one device
        ' type.
        DEVICES(1) = New DeviceOptions() With
        {
            .ID_CLASS = 0,
            .ID_FREQ = 0,
            .METAL_REV = 0,
            .BASE_REV = 4,
            .VARIANTS = 0, 'Should be variant = 1, but need to override for test.
            .DEVICE_TYPE = DEVICE.F5268_2P5
        }

        ' Entry 2 has the same BASE_REV 3 as entry 0 but ID_FREQ 1, and it maps to `F5288_2P5`.
        ' Across all three entries, VARIANTS, ID_CLASS and METAL_REV are all 0. Only ID_FREQ and
        ' BASE_REV differ, so those two fields are what separate the three devices.
        DEVICES(2) = New DeviceOptions() With
        {
            .ID_CLASS = 0,
            .ID_FREQ = 1,
            .METAL_REV = 0,
            .BASE_REV = 3,
            .VARIANTS = 0, 'Should be variant = 1, but need to override for test.
            .DEVICE_TYPE = DEVICE.F5288_2P5
        }

    End Sub

    ''' <summary>
    ''' Fills every `_TYPE` field declared above. It takes no input and can be called again, since
    ''' each call assigns the same `GetType` results. It is not Overridable, so derived classes
    ''' always get this same set of types.
    ''' </summary>
    Protected Sub DefineTypes() 'Populate the data type variables


        ' `Boolean` and `Byte` are kept apart from the numeric widths below because they are
        ' distinct types in .NET, not aliases of any of the 16-, 32- or 64-bit entries.
        BOOLEAN_TYPE = GetType(Boolean)
        BYTE_TYPE = GetType(Byte)

        ' Same Type as UINT16_TYPE below: UShort is UInt16.
        USHORT_TYPE = GetType(UShort)
        ' Same Type as INT16_TYPE below: Short is Int16.
        SHORT_TYPE = GetType(Short)
        ' These assignments hold the same Type objects as the `UShort` and `Short` lines just
        ' above. The extra names exist so that code can refer to either spelling.
        UINT16_TYPE = GetType(UInt16)
        INT16_TYPE = GetType(Int16)
        ' These are the 32-bit unsigned and signed types. `UINT32_TYPE` is also the type of every
        ' mask property in this class.
        UINT32_TYPE = GetType(UInt32)
        INT32_TYPE = GetType(Int32)

        ' `UInt64` is `ULong` and `Int64` is `Long` in VB. No separate fields are declared for
        ' those keyword spellings.
        UINT64_TYPE = GetType(UInt64)
        INT64_TYPE = GetType(Int64)


        ' Assigned after `INT32_TYPE`, but the two fields end up holding the same Type object, so
        ' the order of these assignments has no effect on comparisons.
        INTEGER_TYPE = GetType(Integer)

        ' `Double` is 64-bit binary floating point, `Single` is 32-bit binary floating point, and
        ' `Decimal` is base-10. A value of one of these types never matches an integer `_TYPE`
        ' field.
        DOUBLE_TYPE = GetType(Double)
        SINGLE_TYPE = GetType(Single)
        DECIMAL_TYPE = GetType(Decimal)


    End Sub
#End Region

#Region "Stuff for property changed events for usage during CalRunRoutine.  This is unused in other DLLs"
    'download REG_DATA_ADC_2
    Private _REG_DATA_ADC_2_READ_COMP_MASK As UInt32
    ''' <summary>
    ''' Each mask follows one pattern: a private UInt32 field and a Protected ReadOnly property that
    ''' returns it unchanged. A UInt32 field holds 0 until assigned, and these getters raise no
    ''' PropertyChanged event. The ADC masks appear in text order, 2, 20 to 29, 3, 30 to 32, then 4
    ''' to 9, which makes 21 in all, so a new index should be placed by its text order to keep the
    ''' run consistent.
    ''' </summary>
    Protected ReadOnly Property REG_DATA_ADC_2_READ_COMP_MASK As UInt32
        Get
            Return _REG_DATA_ADC_2_READ_COMP_MASK
        End Get
    End Property

    'download REG_DATA_ADC_20
    Private _REG_DATA_ADC_20_READ_COMP_MASK As UInt32
    Protected ReadOnly Property REG_DATA_ADC_20_READ_COMP_MASK As UInt32
        Get
            Return _REG_DATA_ADC_20_READ_COMP_MASK
        End Get
    End Property

    'download REG_DATA_ADC_21
    Private _REG_DATA_ADC_21_READ_COMP_MASK As UInt32
    Protected ReadOnly Property REG_DATA_ADC_21_READ_COMP_MASK As UInt32
        Get
            Return _REG_DATA_ADC_21_READ_COMP_MASK
        End Get
    End Property

    'download REG_DATA_ADC_22
    Private _REG_DATA_ADC_22_READ_COMP_MASK As UInt32
    Protected ReadOnly Property REG_DATA_ADC_22_READ_COMP_MASK As UInt32
        Get
            Return _REG_DATA_ADC_22_READ_COMP_MASK
        End Get
    End Property

    'download REG_DATA_ADC_23
    Private _REG_DATA_ADC_23_READ_COMP_MASK As UInt32
    Protected ReadOnly Property REG_DATA_ADC_23_READ_COMP_MASK As UInt32
        Get
            Return _REG_DATA_ADC_23_READ_COMP_MASK
        End Get
    End Property

    'download REG_DATA_ADC_24
    Private _REG_DATA_ADC_24_READ_COMP_MASK As UInt32
    Protected ReadOnly Property REG_DATA_ADC_24_READ_COMP_MASK As UInt32
        Get
            Return _REG_DATA_ADC_24_READ_COMP_MASK
        End Get
    End Property

    'download REG_DATA_ADC_25
    Private _REG_DATA_ADC_25_READ_COMP_MASK As UInt32
    Protected ReadOnly Property REG_DATA_ADC_25_READ_COMP_MASK As UInt32
        Get
            Return _REG_DATA_ADC_25_READ_COMP_MASK
        End Get
    End Property

    'download REG_DATA_ADC_26
    Private _REG_DATA_ADC_26_READ_COMP_MASK As UInt32
    Protected ReadOnly Property REG_DATA_ADC_26_READ_COMP_MASK As UInt32
        Get
            Return _REG_DATA_ADC_26_READ_COMP_MASK
        End Get
    End Property

    'download REG_DATA_ADC_27
    Private _REG_DATA_ADC_27_READ_COMP_MASK As UInt32
    Protected ReadOnly Property REG_DATA_ADC_27_READ_COMP_MASK As UInt32
        Get
            Return _REG_DATA_ADC_27_READ_COMP_MASK
        End Get
    End Property

    'download REG_DATA_ADC_28
    Private _REG_DATA_ADC_28_READ_COMP_MASK As UInt32
    Protected ReadOnly Property REG_DATA_ADC_28_READ_COMP_MASK As UInt32
        Get
            Return _REG_DATA_ADC_28_READ_COMP_MASK
        End Get
    End Property

    'download REG_DATA_ADC_29
    Private _REG_DATA_ADC_29_READ_COMP_MASK As UInt32
    Protected ReadOnly Property REG_DATA_ADC_29_READ_COMP_MASK As UInt32
        Get
            Return _REG_DATA_ADC_29_READ_COMP_MASK
        End Get
    End Property

    'download REG_DATA_ADC_3
    Private _REG_DATA_ADC_3_READ_COMP_MASK As UInt32
    ''' <summary>
    ''' The index-3 mask sits after index 29 because the ADC entries are sorted as text, not as
    ''' numbers. Searching for it by numeric position will land in the wrong spot.
    ''' </summary>
    Protected ReadOnly Property REG_DATA_ADC_3_READ_COMP_MASK As UInt32
        Get
            Return _REG_DATA_ADC_3_READ_COMP_MASK
        End Get
    End Property

    'download REG_DATA_ADC_30
    Private _REG_DATA_ADC_30_READ_COMP_MASK As UInt32
    ''' <summary>
    ''' Indices 30 to 32 follow index 3 for the same text-sorting reason. The highest index in the
    ''' ADC run is 32.
    ''' </summary>
    Protected ReadOnly Property REG_DATA_ADC_30_READ_COMP_MASK As UInt32
        Get
            Return _REG_DATA_ADC_30_READ_COMP_MASK
        End Get
    End Property

    'download REG_DATA_ADC_31
    Private _REG_DATA_ADC_31_READ_COMP_MASK As UInt32
    Protected ReadOnly Property REG_DATA_ADC_31_READ_COMP_MASK As UInt32
        Get
            Return _REG_DATA_ADC_31_READ_COMP_MASK
        End Get
    End Property

    'download REG_DATA_ADC_32
    Private _REG_DATA_ADC_32_READ_COMP_MASK As UInt32
    Protected ReadOnly Property REG_DATA_ADC_32_READ_COMP_MASK As UInt32
        Get
            Return _REG_DATA_ADC_32_READ_COMP_MASK
        End Get
    End Property

    'download REG_DATA_ADC_4
    Private _REG_DATA_ADC_4_READ_COMP_MASK As UInt32
    ''' <summary>
    ''' Indices 4 to 9 close the ADC run. Like every other mask here, each is a 32-bit unsigned
    ''' value: ANDing `&amp;H1234` with a mask of `&amp;HFF` keeps only the low eight bits and gives
    ''' `&amp;H34`.
    ''' </summary>
    Protected ReadOnly Property REG_DATA_ADC_4_READ_COMP_MASK As UInt32
        Get
            Return _REG_DATA_ADC_4_READ_COMP_MASK
        End Get
    End Property

    'download REG_DATA_ADC_5
    Private _REG_DATA_ADC_5_READ_COMP_MASK As UInt32
    Protected ReadOnly Property REG_DATA_ADC_5_READ_COMP_MASK As UInt32
        Get
            Return _REG_DATA_ADC_5_READ_COMP_MASK
        End Get
    End Property

    'download REG_DATA_ADC_6
    Private _REG_DATA_ADC_6_READ_COMP_MASK As UInt32
    Protected ReadOnly Property REG_DATA_ADC_6_READ_COMP_MASK As UInt32
        Get
            Return _REG_DATA_ADC_6_READ_COMP_MASK
        End Get
    End Property

    'download REG_DATA_ADC_7
    Private _REG_DATA_ADC_7_READ_COMP_MASK As UInt32
    Protected ReadOnly Property REG_DATA_ADC_7_READ_COMP_MASK As UInt32
        Get
            Return _REG_DATA_ADC_7_READ_COMP_MASK
        End Get
    End Property

    'download REG_DATA_ADC_8
    Private _REG_DATA_ADC_8_READ_COMP_MASK As UInt32
    Protected ReadOnly Property REG_DATA_ADC_8_READ_COMP_MASK As UInt32
        Get
            Return _REG_DATA_ADC_8_READ_COMP_MASK
        End Get
    End Property

    'download REG_DATA_ADC_9
    Private _REG_DATA_ADC_9_READ_COMP_MASK As UInt32
    Protected ReadOnly Property REG_DATA_ADC_9_READ_COMP_MASK As UInt32
        Get
            Return _REG_DATA_ADC_9_READ_COMP_MASK
        End Get
    End Property

    'download REG_DATA_OTP1
    Private _REG_DATA_OTP1_READ_COMP_MASK As UInt32
    ''' <summary>
    ''' The eight OTP masks are numbered 1 to 8 with no gaps. Like the others, they are readable
    ''' only by this class and types derived from it, because the properties are Protected.
    ''' </summary>
    Protected ReadOnly Property REG_DATA_OTP1_READ_COMP_MASK As UInt32
        Get
            Return _REG_DATA_OTP1_READ_COMP_MASK
        End Get
    End Property

    'download REG_DATA_OTP2
    Private _REG_DATA_OTP2_READ_COMP_MASK As UInt32
    Protected ReadOnly Property REG_DATA_OTP2_READ_COMP_MASK As UInt32
        Get
            Return _REG_DATA_OTP2_READ_COMP_MASK
        End Get
    End Property

    'download REG_DATA_OTP3
    Private _REG_DATA_OTP3_READ_COMP_MASK As UInt32
    Protected ReadOnly Property REG_DATA_OTP3_READ_COMP_MASK As UInt32
        Get
            Return _REG_DATA_OTP3_READ_COMP_MASK
        End Get
    End Property

    'download REG_DATA_OTP4
    Private _REG_DATA_OTP4_READ_COMP_MASK As UInt32
    Protected ReadOnly Property REG_DATA_OTP4_READ_COMP_MASK As UInt32
        Get
            Return _REG_DATA_OTP4_READ_COMP_MASK
        End Get
    End Property

    'download REG_DATA_OTP5
    Private _REG_DATA_OTP5_READ_COMP_MASK As UInt32
    Protected ReadOnly Property REG_DATA_OTP5_READ_COMP_MASK As UInt32
        Get
            Return _REG_DATA_OTP5_READ_COMP_MASK
        End Get
    End Property

    'download REG_DATA_OTP6
    Private _REG_DATA_OTP6_READ_COMP_MASK As UInt32
    Protected ReadOnly Property REG_DATA_OTP6_READ_COMP_MASK As UInt32
        Get
            Return _REG_DATA_OTP6_READ_COMP_MASK
        End Get
    End Property

    'download REG_DATA_OTP7
    Private _REG_DATA_OTP7_READ_COMP_MASK As UInt32
    Protected ReadOnly Property REG_DATA_OTP7_READ_COMP_MASK As UInt32
        Get
            Return _REG_DATA_OTP7_READ_COMP_MASK
        End Get
    End Property

    'download REG_DATA_OTP8
    Private _REG_DATA_OTP8_READ_COMP_MASK As UInt32
    Protected ReadOnly Property REG_DATA_OTP8_READ_COMP_MASK As UInt32
        Get
            Return _REG_DATA_OTP8_READ_COMP_MASK
        End Get
    End Property

    'download REG_DATA_PCM1
    Private _REG_DATA_PCM1_READ_COMP_MASK As UInt32
    ''' <summary>
    ''' Three PCM data masks, numbered 1 to 3. The control-register masks for the OTP and PCM blocks
    ''' are separate properties, `REG_OTP_CTRL` and `REG_PCM_CTRL`, placed further down in text
    ''' order.
    ''' </summary>
    Protected ReadOnly Property REG_DATA_PCM1_READ_COMP_MASK As UInt32
        Get
            Return _REG_DATA_PCM1_READ_COMP_MASK
        End Get
    End Property

    'download REG_DATA_PCM2
    Private _REG_DATA_PCM2_READ_COMP_MASK As UInt32
    Protected ReadOnly Property REG_DATA_PCM2_READ_COMP_MASK As UInt32
        Get
            Return _REG_DATA_PCM2_READ_COMP_MASK
        End Get
    End Property

    'download REG_DATA_PCM3
    Private _REG_DATA_PCM3_READ_COMP_MASK As UInt32
    Protected ReadOnly Property REG_DATA_PCM3_READ_COMP_MASK As UInt32
        Get
            Return _REG_DATA_PCM3_READ_COMP_MASK
        End Get
    End Property

    'download REG_ENH
    Private _REG_ENH_READ_COMP_MASK As UInt32
    ''' <summary>
    ''' From here the single-register masks, ENH, ENV, HLUT, MBIAS, OTP_CTRL, PCM_CTRL, PDETH and
    ''' PDETV, continue the alphabetical run. Each one follows the same pattern of a private field
    ''' with a getter-only property.
    ''' </summary>
    Protected ReadOnly Property REG_ENH_READ_COMP_MASK As UInt32
        Get
            Return _REG_ENH_READ_COMP_MASK
        End Get
    End Property

    'download REG_ENV
    Private _REG_ENV_READ_COMP_MASK As UInt32
    Protected ReadOnly Property REG_ENV_READ_COMP_MASK As UInt32
        Get
            Return _REG_ENV_READ_COMP_MASK
        End Get
    End Property

    'download REG_HLUT
    Private _REG_HLUT_READ_COMP_MASK As UInt32
    Protected ReadOnly Property REG_HLUT_READ_COMP_MASK As UInt32
        Get
            Return _REG_HLUT_READ_COMP_MASK
        End Get
    End Property

    'download REG_MBIAS
    Private _REG_MBIAS_READ_COMP_MASK As UInt32
    Protected ReadOnly Property REG_MBIAS_READ_COMP_MASK As UInt32
        Get
            Return _REG_MBIAS_READ_COMP_MASK
        End Get
    End Property

    'download REG_OTP_CTRL
    Private _REG_OTP_CTRL_READ_COMP_MASK As UInt32
    Protected ReadOnly Property REG_OTP_CTRL_READ_COMP_MASK As UInt32
        Get
            Return _REG_OTP_CTRL_READ_COMP_MASK
        End Get
    End Property

    'download REG_PCM_CTRL
    Private _REG_PCM_CTRL_READ_COMP_MASK As UInt32
    Protected ReadOnly Property REG_PCM_CTRL_READ_COMP_MASK As UInt32
        Get
            Return _REG_PCM_CTRL_READ_COMP_MASK
        End Get
    End Property

    'download REG_PDETH
    Private _REG_PDETH_READ_COMP_MASK As UInt32
    ''' <summary>
    ''' PDETH and PDETV form an H and V pair, which matches the H and V naming used by the RX, TX
    ''' and LUT groups.
    ''' </summary>
    Protected ReadOnly Property REG_PDETH_READ_COMP_MASK As UInt32
        Get
            Return _REG_PDETH_READ_COMP_MASK
        End Get
    End Property

    'download REG_PDETV
    Private _REG_PDETV_READ_COMP_MASK As UInt32
    Protected ReadOnly Property REG_PDETV_READ_COMP_MASK As UInt32
        Get
            Return _REG_PDETV_READ_COMP_MASK
        End Get
    End Property

    'download REG_RXH_BIAS_1
    Private _REG_RXH_BIAS_1_READ_COMP_MASK As UInt32
    ''' <summary>
    ''' RXH has twelve masks: BIAS_1 to BIAS_4, LNA, PS_VGA, SET_1 to SET_4, SPARE1 and SPARE2. The
    ''' RXV group below has exactly the same suffixes, so a register added to one side should
    ''' normally get its counterpart on the other.
    ''' </summary>
    Protected ReadOnly Property REG_RXH_BIAS_1_READ_COMP_MASK As UInt32
        Get
            Return _REG_RXH_BIAS_1_READ_COMP_MASK
        End Get
    End Property

    'download REG_RXH_BIAS_2
    Private _REG_RXH_BIAS_2_READ_COMP_MASK As UInt32
    Protected ReadOnly Property REG_RXH_BIAS_2_READ_COMP_MASK As UInt32
        Get
            Return _REG_RXH_BIAS_2_READ_COMP_MASK
        End Get
    End Property

    'download REG_RXH_BIAS_3
    Private _REG_RXH_BIAS_3_READ_COMP_MASK As UInt32
    Protected ReadOnly Property REG_RXH_BIAS_3_READ_COMP_MASK As UInt32
        Get
            Return _REG_RXH_BIAS_3_READ_COMP_MASK
        End Get
    End Property

    'download REG_RXH_BIAS_4
    Private _REG_RXH_BIAS_4_READ_COMP_MASK As UInt32
    Protected ReadOnly Property REG_RXH_BIAS_4_READ_COMP_MASK As UInt32
        Get
            Return _REG_RXH_BIAS_4_READ_COMP_MASK
        End Get
    End Property

    'download REG_RXH_LNA
    Private _REG_RXH_LNA_READ_COMP_MASK As UInt32
    ''' <summary>
    ''' LNA appears only in the RX groups. In the TX groups, DRV and PA take its place between
    ''' BIAS_4 and PS_VGA.
    ''' </summary>
    Protected ReadOnly Property REG_RXH_LNA_READ_COMP_MASK As UInt32
        Get
            Return _REG_RXH_LNA_READ_COMP_MASK
        End Get
    End Property

    'download REG_RXH_PS_VGA
    Private _REG_RXH_PS_VGA_READ_COMP_MASK As UInt32
    Protected ReadOnly Property REG_RXH_PS_VGA_READ_COMP_MASK As UInt32
        Get
            Return _REG_RXH_PS_VGA_READ_COMP_MASK
        End Get
    End Property

    'download REG_RXH_SET_1
    Private _REG_RXH_SET_1_READ_COMP_MASK As UInt32
    Protected ReadOnly Property REG_RXH_SET_1_READ_COMP_MASK As UInt32
        Get
            Return _REG_RXH_SET_1_READ_COMP_MASK
        End Get
    End Property

    'download REG_RXH_SET_2
    Private _REG_RXH_SET_2_READ_COMP_MASK As UInt32
    Protected ReadOnly Property REG_RXH_SET_2_READ_COMP_MASK As UInt32
        Get
            Return _REG_RXH_SET_2_READ_COMP_MASK
        End Get
    End Property

    'download REG_RXH_SET_3
    Private _REG_RXH_SET_3_READ_COMP_MASK As UInt32
    Protected ReadOnly Property REG_RXH_SET_3_READ_COMP_MASK As UInt32
        Get
            Return _REG_RXH_SET_3_READ_COMP_MASK
        End Get
    End Property

    'download REG_RXH_SET_4
    Private _REG_RXH_SET_4_READ_COMP_MASK As UInt32
    Protected ReadOnly Property REG_RXH_SET_4_READ_COMP_MASK As UInt32
        Get
            Return _REG_RXH_SET_4_READ_COMP_MASK
        End Get
    End Property

    'download REG_RXH_SPARE1
    Private _REG_RXH_SPARE1_READ_COMP_MASK As UInt32
    Protected ReadOnly Property REG_RXH_SPARE1_READ_COMP_MASK As UInt32
        Get
            Return _REG_RXH_SPARE1_READ_COMP_MASK
        End Get
    End Property

    'download REG_RXH_SPARE2
    Private _REG_RXH_SPARE2_READ_COMP_MASK As UInt32
    Protected ReadOnly Property REG_RXH_SPARE2_READ_COMP_MASK As UInt32
        Get
            Return _REG_RXH_SPARE2_READ_COMP_MASK
        End Get
    End Property

    'download REG_RXV_BIAS_1
    Private _REG_RXV_BIAS_1_READ_COMP_MASK As UInt32
    ''' <summary>
    ''' This is the RXV counterpart of the RXH group, with the same twelve suffixes in the same
    ''' order.
    ''' </summary>
    Protected ReadOnly Property REG_RXV_BIAS_1_READ_COMP_MASK As UInt32
        Get
            Return _REG_RXV_BIAS_1_READ_COMP_MASK
        End Get
    End Property

    'download REG_RXV_BIAS_2
    Private _REG_RXV_BIAS_2_READ_COMP_MASK As UInt32
    Protected ReadOnly Property REG_RXV_BIAS_2_READ_COMP_MASK As UInt32
        Get
            Return _REG_RXV_BIAS_2_READ_COMP_MASK
        End Get
    End Property

    'download REG_RXV_BIAS_3
    Private _REG_RXV_BIAS_3_READ_COMP_MASK As UInt32
    Protected ReadOnly Property REG_RXV_BIAS_3_READ_COMP_MASK As UInt32
        Get
            Return _REG_RXV_BIAS_3_READ_COMP_MASK
        End Get
    End Property

    'download REG_RXV_BIAS_4
    Private _REG_RXV_BIAS_4_READ_COMP_MASK As UInt32
    Protected ReadOnly Property REG_RXV_BIAS_4_READ_COMP_MASK As UInt32
        Get
            Return _REG_RXV_BIAS_4_READ_COMP_MASK
        End Get
    End Property

    'download REG_RXV_LNA
    Private _REG_RXV_LNA_READ_COMP_MASK As UInt32
    Protected ReadOnly Property REG_RXV_LNA_READ_COMP_MASK As UInt32
        Get
            Return _REG_RXV_LNA_READ_COMP_MASK
        End Get
    End Property

    'download REG_RXV_PS_VGA
    Private _REG_RXV_PS_VGA_READ_COMP_MASK As UInt32
    Protected ReadOnly Property REG_RXV_PS_VGA_READ_COMP_MASK As UInt32
        Get
            Return _REG_RXV_PS_VGA_READ_COMP_MASK
        End Get
    End Property

    'download REG_RXV_SET_1
    Private _REG_RXV_SET_1_READ_COMP_MASK As UInt32
    Protected ReadOnly Property REG_RXV_SET_1_READ_COMP_MASK As UInt32
        Get
            Return _REG_RXV_SET_1_READ_COMP_MASK
        End Get
    End Property

    'download REG_RXV_SET_2
    Private _REG_RXV_SET_2_READ_COMP_MASK As UInt32
    Protected ReadOnly Property REG_RXV_SET_2_READ_COMP_MASK As UInt32
        Get
            Return _REG_RXV_SET_2_READ_COMP_MASK
        End Get
    End Property

    'download REG_RXV_SET_3
    Private _REG_RXV_SET_3_READ_COMP_MASK As UInt32
    Protected ReadOnly Property REG_RXV_SET_3_READ_COMP_MASK As UInt32
        Get
            Return _REG_RXV_SET_3_READ_COMP_MASK
        End Get
    End Property

    'download REG_RXV_SET_4
    Private _REG_RXV_SET_4_READ_COMP_MASK As UInt32
    Protected ReadOnly Property REG_RXV_SET_4_READ_COMP_MASK As UInt32
        Get
            Return _REG_RXV_SET_4_READ_COMP_MASK
        End Get
    End Property

    'download REG_RXV_SPARE1
    Private _REG_RXV_SPARE1_READ_COMP_MASK As UInt32
    Protected ReadOnly Property REG_RXV_SPARE1_READ_COMP_MASK As UInt32
        Get
            Return _REG_RXV_SPARE1_READ_COMP_MASK
        End Get
    End Property

    'download REG_RXV_SPARE2
    Private _REG_RXV_SPARE2_READ_COMP_MASK As UInt32
    Protected ReadOnly Property REG_RXV_SPARE2_READ_COMP_MASK As UInt32
        Get
            Return _REG_RXV_SPARE2_READ_COMP_MASK
        End Get
    End Property

    'download REG_SENS_CTRL
    Private _REG_SENS_CTRL_READ_COMP_MASK As UInt32
    ''' <summary>
    ''' SENS_CTRL and SENS_EN are a pair of single registers. The SPARE1 and SPARE2 masks that
    ''' follow are the top-level spares, separate from the RXH, RXV, TXH and TXV spares, which carry
    ''' their own prefixes.
    ''' </summary>
    Protected ReadOnly Property REG_SENS_CTRL_READ_COMP_MASK As UInt32
        Get
            Return _REG_SENS_CTRL_READ_COMP_MASK
        End Get
    End Property

    'download REG_SENS_EN
    Private _REG_SENS_EN_READ_COMP_MASK As UInt32
    Protected ReadOnly Property REG_SENS_EN_READ_COMP_MASK As UInt32
        Get
            Return _REG_SENS_EN_READ_COMP_MASK
        End Get
    End Property

    'download REG_SPARE1
    Private _REG_SPARE1_READ_COMP_MASK As UInt32
    Protected ReadOnly Property REG_SPARE1_READ_COMP_MASK As UInt32
        Get
            Return _REG_SPARE1_READ_COMP_MASK
        End Get
    End Property

    'download REG_SPARE2
    Private _REG_SPARE2_READ_COMP_MASK As UInt32
    Protected ReadOnly Property REG_SPARE2_READ_COMP_MASK As UInt32
        Get
            Return _REG_SPARE2_READ_COMP_MASK
        End Get
    End Property

    'download REG_TXH_BIAS_1
    Private _REG_TXH_BIAS_1_READ_COMP_MASK As UInt32
    ''' <summary>
    ''' TXH has thirteen masks: BIAS_1 to BIAS_4, DRV, PA, PS_VGA, SET_1 to SET_4, SPARE1 and
    ''' SPARE2. It has one more than the RX groups because DRV and PA stand where LNA does there.
    ''' </summary>
    Protected ReadOnly Property REG_TXH_BIAS_1_READ_COMP_MASK As UInt32
        Get
            Return _REG_TXH_BIAS_1_READ_COMP_MASK
        End Get
    End Property

    'download REG_TXH_BIAS_2
    Private _REG_TXH_BIAS_2_READ_COMP_MASK As UInt32
    Protected ReadOnly Property REG_TXH_BIAS_2_READ_COMP_MASK As UInt32
        Get
            Return _REG_TXH_BIAS_2_READ_COMP_MASK
        End Get
    End Property

    'download REG_TXH_BIAS_3
    Private _REG_TXH_BIAS_3_READ_COMP_MASK As UInt32
    Protected ReadOnly Property REG_TXH_BIAS_3_READ_COMP_MASK As UInt32
        Get
            Return _REG_TXH_BIAS_3_READ_COMP_MASK
        End Get
    End Property

    'download REG_TXH_BIAS_4
    Private _REG_TXH_BIAS_4_READ_COMP_MASK As UInt32
    Protected ReadOnly Property REG_TXH_BIAS_4_READ_COMP_MASK As UInt32
        Get
            Return _REG_TXH_BIAS_4_READ_COMP_MASK
        End Get
    End Property

    'download REG_TXH_DRV
    Private _REG_TXH_DRV_READ_COMP_MASK As UInt32
    Protected ReadOnly Property REG_TXH_DRV_READ_COMP_MASK As UInt32
        Get
            Return _REG_TXH_DRV_READ_COMP_MASK
        End Get
    End Property

    'download REG_TXH_PA
    Private _REG_TXH_PA_READ_COMP_MASK As UInt32
    Protected ReadOnly Property REG_TXH_PA_READ_COMP_MASK As UInt32
        Get
            Return _REG_TXH_PA_READ_COMP_MASK
        End Get
    End Property

    'download REG_TXH_PS_VGA
    Private _REG_TXH_PS_VGA_READ_COMP_MASK As UInt32
    Protected ReadOnly Property REG_TXH_PS_VGA_READ_COMP_MASK As UInt32
        Get
            Return _REG_TXH_PS_VGA_READ_COMP_MASK
        End Get
    End Property

    'download REG_TXH_SET_1
    Private _REG_TXH_SET_1_READ_COMP_MASK As UInt32
    Protected ReadOnly Property REG_TXH_SET_1_READ_COMP_MASK As UInt32
        Get
            Return _REG_TXH_SET_1_READ_COMP_MASK
        End Get
    End Property

    'download REG_TXH_SET_2
    Private _REG_TXH_SET_2_READ_COMP_MASK As UInt32
    Protected ReadOnly Property REG_TXH_SET_2_READ_COMP_MASK As UInt32
        Get
            Return _REG_TXH_SET_2_READ_COMP_MASK
        End Get
    End Property

    'download REG_TXH_SET_3
    Private _REG_TXH_SET_3_READ_COMP_MASK As UInt32
    Protected ReadOnly Property REG_TXH_SET_3_READ_COMP_MASK As UInt32
        Get
            Return _REG_TXH_SET_3_READ_COMP_MASK
        End Get
    End Property

    'download REG_TXH_SET_4
    Private _REG_TXH_SET_4_READ_COMP_MASK As UInt32
    Protected ReadOnly Property REG_TXH_SET_4_READ_COMP_MASK As UInt32
        Get
            Return _REG_TXH_SET_4_READ_COMP_MASK
        End Get
    End Property

    'download REG_TXH_SPARE1
    Private _REG_TXH_SPARE1_READ_COMP_MASK As UInt32
    Protected ReadOnly Property REG_TXH_SPARE1_READ_COMP_MASK As UInt32
        Get
            Return _REG_TXH_SPARE1_READ_COMP_MASK
        End Get
    End Property

    'download REG_TXH_SPARE2
    Private _REG_TXH_SPARE2_READ_COMP_MASK As UInt32
    Protected ReadOnly Property REG_TXH_SPARE2_READ_COMP_MASK As UInt32
        Get
            Return _REG_TXH_SPARE2_READ_COMP_MASK
        End Get
    End Property

    'download REG_TXV_BIAS_1
    Private _REG_TXV_BIAS_1_READ_COMP_MASK As UInt32
    ''' <summary>
    ''' This is the TXV counterpart of the TXH group, with the same thirteen suffixes in the same
    ''' order.
    ''' </summary>
    Protected ReadOnly Property REG_TXV_BIAS_1_READ_COMP_MASK As UInt32
        Get
            Return _REG_TXV_BIAS_1_READ_COMP_MASK
        End Get
    End Property

    'download REG_TXV_BIAS_2
    Private _REG_TXV_BIAS_2_READ_COMP_MASK As UInt32
    Protected ReadOnly Property REG_TXV_BIAS_2_READ_COMP_MASK As UInt32
        Get
            Return _REG_TXV_BIAS_2_READ_COMP_MASK
        End Get
    End Property

    'download REG_TXV_BIAS_3
    Private _REG_TXV_BIAS_3_READ_COMP_MASK As UInt32
    Protected ReadOnly Property REG_TXV_BIAS_3_READ_COMP_MASK As UInt32
        Get
            Return _REG_TXV_BIAS_3_READ_COMP_MASK
        End Get
    End Property

    'download REG_TXV_BIAS_4
    Private _REG_TXV_BIAS_4_READ_COMP_MASK As UInt32
    Protected ReadOnly Property REG_TXV_BIAS_4_READ_COMP_MASK As UInt32
        Get
            Return _REG_TXV_BIAS_4_READ_COMP_MASK
        End Get
    End Property

    'download REG_TXV_DRV
    Private _REG_TXV_DRV_READ_COMP_MASK As UInt32
    Protected ReadOnly Property REG_TXV_DRV_READ_COMP_MASK As UInt32
        Get
            Return _REG_TXV_DRV_READ_COMP_MASK
        End Get
    End Property

    'download REG_TXV_PA
    Private _REG_TXV_PA_READ_COMP_MASK As UInt32
    Protected ReadOnly Property REG_TXV_PA_READ_COMP_MASK As UInt32
        Get
            Return _REG_TXV_PA_READ_COMP_MASK
        End Get
    End Property

    'download REG_TXV_PS_VGA
    Private _REG_TXV_PS_VGA_READ_COMP_MASK As UInt32
    Protected ReadOnly Property REG_TXV_PS_VGA_READ_COMP_MASK As UInt32
        Get
            Return _REG_TXV_PS_VGA_READ_COMP_MASK
        End Get
    End Property

    'download REG_TXV_SET_1
    Private _REG_TXV_SET_1_READ_COMP_MASK As UInt32
    Protected ReadOnly Property REG_TXV_SET_1_READ_COMP_MASK As UInt32
        Get
            Return _REG_TXV_SET_1_READ_COMP_MASK
        End Get
    End Property

    'download REG_TXV_SET_2
    Private _REG_TXV_SET_2_READ_COMP_MASK As UInt32
    Protected ReadOnly Property REG_TXV_SET_2_READ_COMP_MASK As UInt32
        Get
            Return _REG_TXV_SET_2_READ_COMP_MASK
        End Get
    End Property

    'download REG_TXV_SET_3
    Private _REG_TXV_SET_3_READ_COMP_MASK As UInt32
    Protected ReadOnly Property REG_TXV_SET_3_READ_COMP_MASK As UInt32
        Get
            Return _REG_TXV_SET_3_READ_COMP_MASK
        End Get
    End Property

    'download REG_TXV_SET_4
    Private _REG_TXV_SET_4_READ_COMP_MASK As UInt32
    Protected ReadOnly Property REG_TXV_SET_4_READ_COMP_MASK As UInt32
        Get
            Return _REG_TXV_SET_4_READ_COMP_MASK
        End Get
    End Property

    'download REG_TXV_SPARE1
    Private _REG_TXV_SPARE1_READ_COMP_MASK As UInt32
    Protected ReadOnly Property REG_TXV_SPARE1_READ_COMP_MASK As UInt32
        Get
            Return _REG_TXV_SPARE1_READ_COMP_MASK
        End Get
    End Property

    'download REG_TXV_SPARE2
    Private _REG_TXV_SPARE2_READ_COMP_MASK As UInt32
    Protected ReadOnly Property REG_TXV_SPARE2_READ_COMP_MASK As UInt32
        Get
            Return _REG_TXV_SPARE2_READ_COMP_MASK
        End Get
    End Property

    'download REG_VLUT
    Private _REG_VLUT_READ_COMP_MASK As UInt32
    ''' <summary>
    ''' VLUT pairs with the HLUT mask above and is the last mask in the alphabetical run.
    ''' </summary>
    Protected ReadOnly Property REG_VLUT_READ_COMP_MASK As UInt32
        Get
            Return _REG_VLUT_READ_COMP_MASK
        End Get
    End Property
#End Region

#Region "SPI Delay Functionality - Available in case of unknown LNCPP bottleneck?"
    ''' <summary>
    ''' Backing field for EnableSpiDelay. It starts as False, so no delay is enabled unless
    ''' something sets it.
    ''' </summary>
    Private _EnableSpiDelay As Boolean
    ''' <summary>
    ''' A Public, Overridable flag. In this class the getter and setter only read and write the
    ''' field, so a derived class that overrides the property is responsible for any side effect it
    ''' wants on set.
    ''' </summary>
    Public Overridable Property EnableSpiDelay As Boolean
        Get
            Return _EnableSpiDelay
        End Get
        Set(value As Boolean)
            _EnableSpiDelay = value
        End Set
    End Property

    ''' <summary>
    ''' Backing field for SpiDelayMs. A Decimal defaults to 0.
    ''' </summary>
    Private _SpiDelayMs As Decimal
    ''' <summary>
    ''' The setter stores any Decimal, including zero, negative or fractional values, with no range
    ''' check. The "Ms" in the name is the only sign of the unit, and nothing here converts or
    ''' enforces it.
    ''' </summary>
    Public Overridable Property SpiDelayMs As Decimal
        Get
            Return _SpiDelayMs
        End Get
        Set(value As Decimal)
            _SpiDelayMs = value
        End Set
    End Property
#End Region

#Region "Setters and attributes for the cal_tool_modules"
    ''' <summary>
    ''' Holds the names returned by RegPropertyNames. It stays Nothing until something inside the
    ''' class assigns a list.
    ''' </summary>
    Private _RegPropertyNames As List(Of String)
    ''' <summary>
    ''' Declared alongside `_RegPropertyNames` but has no property in this file, so only code inside
    ''' the class can reach it.
    ''' </summary>
    Private _FieldPropertyNames As List(Of String)
    ''' <summary>
    ''' Returns the list object itself rather than a copy, because `List(Of String)` is a reference
    ''' type. Callers that Add or Remove items change the class's own list. The getter returns
    ''' Nothing if the field was never assigned.
    ''' </summary>
    Public Overridable ReadOnly Property RegPropertyNames As List(Of String)
        Get
            Return _RegPropertyNames
        End Get
    End Property
#End Region

End Class
