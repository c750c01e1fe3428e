' Holds the configuration state for one F5xx8 driver object: the targeted DEVICE, the gain lookup
' tables for TX and RX, the flags that shape register writes, and a large set of register
' addresses and masks. Most members are plain stored values. The exceptions are
' REGISTER_LOAD_IMMEDIATE, which maps a Boolean onto an RF_LOAD value, and the LUT setters, which
' refuse tables with fewer than 30 entries. The register addresses and masks are Protected and
' read-only, so derived classes can read them but can only change them from inside this class.
' With Option Infer Off and Option Explicit On, every variable must be declared with an explicit
' type.
Option Infer Off
Option Explicit On

Imports System.ComponentModel
Imports System.IO.File
Partial Public Class F5xx8
    Implements INotifyPropertyChanged

    ''' <summary>
    ''' Maps an Integer key to a UInteger value. Being Protected, a derived class can assign this
    ''' field directly, which skips the at-least-30 gate in the TX_VGA_LUT setter. TX_VGA_LUT_SIZE
    ''' and the TX_VGA_LUT getter both read whatever reference is held here at that moment.
    ''' </summary>
    Protected pvt_TxGainLut As Dictionary(Of Integer, UInteger)
    ''' <summary>
    ''' The RX counterpart of pvt_TxGainLut, with the same shape. Assigning it directly from a
    ''' derived class likewise skips the 30-entry gate in the RX_VGA_LUT setter.
    ''' </summary>
    Protected pvt_RxGainLut As Dictionary(Of Integer, UInteger)

    ''' <summary>
    ''' Only this class and derived classes can change the targeted device. Public callers see it
    ''' only through CurrentDevice.
    ''' </summary>
    Protected pvt_device As F5xx8_DLL.DEVICE


#Region "Private Variables"

    ''' <summary>
    ''' This is a read-only view of pvt_device. Until something assigns the field, it returns the
    ''' DEVICE enum's zero value, because that is the default for an enum field.
    ''' </summary>
    Public ReadOnly Property CurrentDevice() As F5xx8_DLL.DEVICE
        Get
            Return Me.pvt_device
        End Get
    End Property


#Region "MPSSE Bus Characteristics"

    ''' <summary>
    ''' These are Overridable and read-only, so a derived class can report a different idle byte for
    ''' its own board without touching the backing field. Each VALUE property is paired with a DIR
    ''' property of the same name stem.
    ''' </summary>
    Public Overridable ReadOnly Property DEFAULT_FT_MPSSE_HIGH_BUS_IDLE_VALUE As Byte
        Get
            Return _DEFAULT_FT_MPSSE_HIGH_BUS_IDLE_VALUE
        End Get
    End Property

    Public Overridable ReadOnly Property DEFAULT_FT_MPSSE_HIGH_BUS_IDLE_DIR As Byte
        Get
            Return _DEFAULT_FT_MPSSE_HIGH_BUS_IDLE_DIR
        End Get
    End Property

    ''' <summary>
    ''' This is a second value-and-direction pair with the same shape as the pair above. Nothing
    ''' here chooses between the two pairs; that choice rests with whatever code reads them.
    ''' </summary>
    Public Overridable ReadOnly Property DEFAULT_FT_MPSSE_LEV_SHIFT_HIGH_BUS_IDLE_VALUE As Byte
        Get
            Return _DEFAULT_FT_MPSSE_LEV_SHIFT_HIGH_BUS_IDLE_VALUE
        End Get
    End Property

    Public Overridable ReadOnly Property DEFAULT_FT_MPSSE_LEV_SHIFT_HIGH_BUS_IDLE_DIR As Byte
        Get
            Return _DEFAULT_FT_MPSSE_LEV_SHIFT_HIGH_BUS_IDLE_DIR
        End Get
    End Property

#End Region

#End Region

#Region "Properties"

    ''' <summary>
    ''' Defaults to False.
    ''' </summary>
    Private _IsOpen As Boolean

    ''' <summary>
    ''' The setter only records the flag and performs no I/O, so setting it to True does not open
    ''' anything. Because the property is Overridable, a derived class may attach behavior to it.
    ''' </summary>
    Public Overridable Property IsOpen() As Boolean
        Get
            Return _IsOpen
        End Get
        Set(value As Boolean)
            Me._IsOpen = value
        End Set
    End Property


    ''' <summary>
    ''' Returns the Count of the currently held dictionary, so it follows edits made through the
    ''' live TX_VGA_LUT getter. For example, a table stored with keys 0 to 29 reports 30, and after
    ''' one more Add through the getter it reports 31.
    ''' </summary>
    Public Overridable ReadOnly Property TX_VGA_LUT_SIZE() As Integer
        Get
            Return Me.pvt_TxGainLut.Count
        End Get
    End Property

    ''' <summary>
    ''' Works the same way as TX_VGA_LUT_SIZE, reading Count from pvt_RxGainLut at the moment of the
    ''' call.
    ''' </summary>
    Public Overridable ReadOnly Property RX_VGA_LUT_SIZE() As Integer

        Get
            Return Me.pvt_RxGainLut.Count
        End Get
    End Property

    Public Overridable Property TX_VGA_LUT() As Dictionary(Of Integer, UInteger)
        Get
            ' This returns the live dictionary, not a copy. Entries added or removed through it
            ' change TX_VGA_LUT_SIZE directly and never pass the at-least-30 check in the setter.
            Return Me.pvt_TxGainLut
        End Get
        Set(ByVal value As Dictionary(Of Integer, UInteger))

            ' The table is replaced only when the new one has at least 30 entries, the program's
            ' minimum. A shorter table is dropped without any error, and the previous table stays
            ' in place. For example, keys 0 to 29 make 30 entries and are stored, while keys 0 to
            ' 28 leave TX_VGA_LUT_SIZE unchanged. Passing Nothing throws when Count is read,
            ' before the check runs.
            If value.Count >= 30 Then
                Me.pvt_TxGainLut = value
            End If

        End Set
    End Property

    Public Overridable Property RX_VGA_LUT() As Dictionary(Of Integer, UInteger)
        Get
            ' This returns the live dictionary, not a copy. Changes made through it bypass the
            ' setter's at-least-30 check.
            Return Me.pvt_RxGainLut
        End Get
        Set(ByVal value As Dictionary(Of Integer, UInteger))
            ' The same rule applies as for TX: the table must have at least 30 entries or the
            ' assignment is silently ignored. Nothing throws when Count is read.
            If value.Count >= 30 Then
                Me.pvt_RxGainLut = value
            End If
        End Set
    End Property


    ''' <summary>
    ''' The enable flag is stored independently of the table. Setting it to True does not check
    ''' TX_VGA_LUT_SIZE or whether a table has been assigned at all.
    ''' </summary>
    Public Overridable Property TX_VGA_LUT_ENABLED() As Boolean
        Get
            Return Me.pvt_TX_VGA_LUT_ENABLED
        End Get
        Set(ByVal value As Boolean)

            Me.pvt_TX_VGA_LUT_ENABLED = value

        End Set
    End Property

    ''' <summary>
    ''' The same independent flag for RX. Enabling it makes no check on the RX table.
    ''' </summary>
    Public Overridable Property RX_VGA_LUT_ENABLED() As Boolean
        Get
            Return Me.pvt_RX_VGA_LUT_ENABLED
        End Get
        Set(ByVal value As Boolean)
            Me.pvt_RX_VGA_LUT_ENABLED = value
        End Set
    End Property

    ''' <summary>
    ''' Defaults to False. The flag is only stored here, and the code shown does not read it.
    ''' </summary>
    Private _READBACK_EVERY_WRITE As Boolean

    Public Overridable Property READBACK_EVERY_WRITE() As Boolean
        Get
            Return Me._READBACK_EVERY_WRITE
        End Get
        Set(ByVal value As Boolean)
            Me._READBACK_EVERY_WRITE = value
        End Set
    End Property

    ''' <summary>
    ''' Presents the RF_LOAD field as a Boolean. The getter returns True only when the field holds
    ''' REGISTER_IMMEDIATE; any other value, including one assigned directly by a derived class,
    ''' reads as False.
    ''' </summary>
    Public Overridable Property REGISTER_LOAD_IMMEDIATE() As Boolean
        Get
            If Me.pvt_REGISTER_LOAD_IMMEDIATE = F5xx8_DLL.RF_LOAD.REGISTER_IMMEDIATE Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(value As Boolean)
            ' The setter writes only two values: True stores REGISTER_IMMEDIATE and False stores
            ' REGISTER_BUFFERED. So setting True and reading back returns True, and setting False
            ' and reading back returns False.
            If value = True Then
                Me.pvt_REGISTER_LOAD_IMMEDIATE = F5xx8_DLL.RF_LOAD.REGISTER_IMMEDIATE
            Else
                Me.pvt_REGISTER_LOAD_IMMEDIATE = F5xx8_DLL.RF_LOAD.REGISTER_BUFFERED
            End If
        End Set
    End Property

    ''' <summary>
    ''' A Byte, so the value is limited to 0 through 255. It defaults to 0.
    ''' </summary>
    Private _ChipAddress As Byte

    Public Overridable Property ChipAddress() As Byte
        Get
            Return Me._ChipAddress
        End Get
        Set(ByVal value As Byte)
            Me._ChipAddress = value
        End Set
    End Property

    ''' <summary>
    ''' Defaults to the zero value of FtdiMpsseSpi.ChipSelect until it is set. The setter does not
    ''' check the value.
    ''' </summary>
    Private _ChipSelect As FtdiMpsseSpi.ChipSelect

    Public Overridable Property ChipSelect() As FtdiMpsseSpi.ChipSelect
        Get
            Return Me._ChipSelect
        End Get
        Set(value As FtdiMpsseSpi.ChipSelect)
            Me._ChipSelect = value
        End Set
    End Property

    ''' <summary>
    ''' Builds the list from the DEVICE enum's member names, so adding a member there adds a name
    ''' here. Enum.GetNames returns a new array on each call, ordered by the members' underlying
    ''' values, so changing an element does not affect later calls.
    ''' </summary>
    Public Overridable ReadOnly Property SUPPORTED_DEVICES() As String()
        Get
            Return [Enum].GetNames(GetType(F5xx8_DLL.DEVICE))
        End Get
    End Property

#End Region

#Region "Register Addresses"

    ''' <summary>
    ''' This public, Overridable property passes reads and writes through the Protected
    ''' pvt_autoStoreSetValuesInLUT property to its private field. The stored flag is the same
    ''' whichever layer is used.
    ''' </summary>
    Public Overridable Property autoStoreSetValuesInLUT() As Boolean
        Get
            Return Me.pvt_autoStoreSetValuesInLUT
        End Get
        Set(ByVal value As Boolean)
            Me.pvt_autoStoreSetValuesInLUT = value
        End Set
    End Property

    ''' <summary>
    ''' This layer is not Overridable. Derived code that writes here therefore sets the flag without
    ''' running any override of autoStoreSetValuesInLUT.
    ''' </summary>
    Protected Property pvt_autoStoreSetValuesInLUT() As Boolean
        Get
            Return Me._pvt_autoStoreSetValuesInLUT
        End Get
        Set(ByVal value As Boolean)
            Me._pvt_autoStoreSetValuesInLUT = value
        End Set
    End Property
    ''' <summary>
    ''' Defaults to True. The other Boolean flags in this class (IsOpen, READBACK_EVERY_WRITE and
    ''' READ_MODIFY_WRITE) default to False.
    ''' </summary>
    Private _pvt_autoStoreSetValuesInLUT As Boolean = True

    ''' <summary>
    ''' Unlike most neighboring properties, this one is not Overridable, so a derived class cannot
    ''' change how it is read or set.
    ''' </summary>
    Public Property READ_MODIFY_WRITE() As Boolean
        Get
            Return Me._READ_MODIFY_WRITE
        End Get
        Set(ByVal value As Boolean)
            Me._READ_MODIFY_WRITE = value
        End Set
    End Property
    ''' <summary>
    ''' Defaults to False, so read-modify-write starts off until a caller sets it.
    ''' </summary>
    Private _READ_MODIFY_WRITE As Boolean


    ''' <summary>
    ''' Each register address is a Byte (0 to 255) exposed through a Protected read-only getter over
    ''' a Private field. Only code inside this class, in any of its partial parts, can set the
    ''' value. Until then, every address reads as 0.
    ''' </summary>
    Protected ReadOnly Property REG_ADC_CLK_CTRL_ADDR() As Byte
        Get
            Return Me._REG_ADC_CLK_CTRL_ADDR
        End Get
    End Property
    Private _REG_ADC_CLK_CTRL_ADDR As Byte

    Protected ReadOnly Property REG_ADC_CTRL_ADDR() As Byte
        Get
            Return Me._REG_ADC_CTRL_ADDR
        End Get
    End Property
    Private _REG_ADC_CTRL_ADDR As Byte

    Protected ReadOnly Property REG_ADC_SEL1_ADDR() As Byte
        Get
            Return Me._REG_ADC_SEL1_ADDR
        End Get
    End Property
    Private _REG_ADC_SEL1_ADDR As Byte

    Protected ReadOnly Property REG_ADC_SEL2_ADDR() As Byte
        Get
            Return Me._REG_ADC_SEL2_ADDR
        End Get
    End Property
    Private _REG_ADC_SEL2_ADDR As Byte

    ''' <summary>
    ''' As with every address here, two registers that have not been assigned both read 0, so a zero
    ''' address alone does not show that a register has been set up.
    ''' </summary>
    Protected ReadOnly Property REG_BIST_ADDR() As Byte
        Get
            Return Me._REG_BIST_ADDR
        End Get
    End Property
    Private _REG_BIST_ADDR As Byte

    Protected ReadOnly Property REG_CHIP_ID_ADDR() As Byte
        Get
            Return Me._REG_CHIP_ID_ADDR
        End Get
    End Property
    Private _REG_CHIP_ID_ADDR As Byte

    Protected ReadOnly Property REG_CRC_RESULT_ADDR() As Byte
        Get
            Return Me._REG_CRC_RESULT_ADDR
        End Get
    End Property
    Private _REG_CRC_RESULT_ADDR As Byte

    Protected ReadOnly Property REG_CTRL_CFG_ADDR() As Byte
        Get
            Return Me._REG_CTRL_CFG_ADDR
        End Get
    End Property
    Private _REG_CTRL_CFG_ADDR As Byte

    ''' <summary>
    ''' The DATA_ADC addresses are listed in text order, so 10 through 19 come between 1 and 2, and
    ''' 20 through 29 come between 2 and 3. Search by full name rather than by position. There are
    ''' 32 of them, numbered 1 through 32.
    ''' </summary>
    Protected ReadOnly Property REG_DATA_ADC_1_ADDR() As Byte
        Get
            Return Me._REG_DATA_ADC_1_ADDR
        End Get
    End Property
    Private _REG_DATA_ADC_1_ADDR As Byte

    Protected ReadOnly Property REG_DATA_ADC_10_ADDR() As Byte
        Get
            Return Me._REG_DATA_ADC_10_ADDR
        End Get
    End Property
    Private _REG_DATA_ADC_10_ADDR As Byte

    Protected ReadOnly Property REG_DATA_ADC_11_ADDR() As Byte
        Get
            Return Me._REG_DATA_ADC_11_ADDR
        End Get
    End Property
    Private _REG_DATA_ADC_11_ADDR As Byte

    Protected ReadOnly Property REG_DATA_ADC_12_ADDR() As Byte
        Get
            Return Me._REG_DATA_ADC_12_ADDR
        End Get
    End Property
    Private _REG_DATA_ADC_12_ADDR As Byte

    Protected ReadOnly Property REG_DATA_ADC_13_ADDR() As Byte
        Get
            Return Me._REG_DATA_ADC_13_ADDR
        End Get
    End Property
    Private _REG_DATA_ADC_13_ADDR As Byte

    Protected ReadOnly Property REG_DATA_ADC_14_ADDR() As Byte
        Get
            Return Me._REG_DATA_ADC_14_ADDR
        End Get
    End Property
    Private _REG_DATA_ADC_14_ADDR As Byte

    Protected ReadOnly Property REG_DATA_ADC_15_ADDR() As Byte
        Get
            Return Me._REG_DATA_ADC_15_ADDR
        End Get
    End Property
    Private _REG_DATA_ADC_15_ADDR As Byte

    Protected ReadOnly Property REG_DATA_ADC_16_ADDR() As Byte
        Get
            Return Me._REG_DATA_ADC_16_ADDR
        End Get
    End Property
    Private _REG_DATA_ADC_16_ADDR As Byte

    Protected ReadOnly Property REG_DATA_ADC_17_ADDR() As Byte
        Get
            Return Me._REG_DATA_ADC_17_ADDR
        End Get
    End Property
    Private _REG_DATA_ADC_17_ADDR As Byte

    Protected ReadOnly Property REG_DATA_ADC_18_ADDR() As Byte
        Get
            Return Me._REG_DATA_ADC_18_ADDR
        End Get
    End Property
    Private _REG_DATA_ADC_18_ADDR As Byte

    Protected ReadOnly Property REG_DATA_ADC_19_ADDR() As Byte
        Get
            Return Me._REG_DATA_ADC_19_ADDR
        End Get
    End Property
    Private _REG_DATA_ADC_19_ADDR As Byte

    ''' <summary>
    ''' DATA_ADC_2 follows DATA_ADC_19 here only because of the text ordering. Each of these
    ''' properties reads its own separate field.
    ''' </summary>
    Protected ReadOnly Property REG_DATA_ADC_2_ADDR() As Byte
        Get
            Return Me._REG_DATA_ADC_2_ADDR
        End Get
    End Property
    Private _REG_DATA_ADC_2_ADDR As Byte

    Protected ReadOnly Property REG_DATA_ADC_20_ADDR() As Byte
        Get
            Return Me._REG_DATA_ADC_20_ADDR
        End Get
    End Property
    Private _REG_DATA_ADC_20_ADDR As Byte

    Protected ReadOnly Property REG_DATA_ADC_21_ADDR() As Byte
        Get
            Return Me._REG_DATA_ADC_21_ADDR
        End Get
    End Property
    Private _REG_DATA_ADC_21_ADDR As Byte

    Protected ReadOnly Property REG_DATA_ADC_22_ADDR() As Byte
        Get
            Return Me._REG_DATA_ADC_22_ADDR
        End Get
    End Property
    Private _REG_DATA_ADC_22_ADDR As Byte

    Protected ReadOnly Property REG_DATA_ADC_23_ADDR() As Byte
        Get
            Return Me._REG_DATA_ADC_23_ADDR
        End Get
    End Property
    Private _REG_DATA_ADC_23_ADDR As Byte

    Protected ReadOnly Property REG_DATA_ADC_24_ADDR() As Byte
        Get
            Return Me._REG_DATA_ADC_24_ADDR
        End Get
    End Property
    Private _REG_DATA_ADC_24_ADDR As Byte

    Protected ReadOnly Property REG_DATA_ADC_25_ADDR() As Byte
        Get
            Return Me._REG_DATA_ADC_25_ADDR
        End Get
    End Property
    Private _REG_DATA_ADC_25_ADDR As Byte

    Protected ReadOnly Property REG_DATA_ADC_26_ADDR() As Byte
        Get
            Return Me._REG_DATA_ADC_26_ADDR
        End Get
    End Property
    Private _REG_DATA_ADC_26_ADDR As Byte

    Protected ReadOnly Property REG_DATA_ADC_27_ADDR() As Byte
        Get
            Return Me._REG_DATA_ADC_27_ADDR
        End Get
    End Property
    Private _REG_DATA_ADC_27_ADDR As Byte

    Protected ReadOnly Property REG_DATA_ADC_28_ADDR() As Byte
        Get
            Return Me._REG_DATA_ADC_28_ADDR
        End Get
    End Property
    Private _REG_DATA_ADC_28_ADDR As Byte

    Protected ReadOnly Property REG_DATA_ADC_29_ADDR() As Byte
        Get
            Return Me._REG_DATA_ADC_29_ADDR
        End Get
    End Property
    Private _REG_DATA_ADC_29_ADDR As Byte

    Protected ReadOnly Property REG_DATA_ADC_3_ADDR() As Byte
        Get
            Return Me._REG_DATA_ADC_3_ADDR
        End Get
    End Property
    Private _REG_DATA_ADC_3_ADDR As Byte

    Protected ReadOnly Property REG_DATA_ADC_30_ADDR() As Byte
        Get
            Return Me._REG_DATA_ADC_30_ADDR
        End Get
    End Property
    Private _REG_DATA_ADC_30_ADDR As Byte

    Protected ReadOnly Property REG_DATA_ADC_31_ADDR() As Byte
        Get
            Return Me._REG_DATA_ADC_31_ADDR
        End Get
    End Property
    Private _REG_DATA_ADC_31_ADDR As Byte

    Protected ReadOnly Property REG_DATA_ADC_32_ADDR() As Byte
        Get
            Return Me._REG_DATA_ADC_32_ADDR
        End Get
    End Property
    Private _REG_DATA_ADC_32_ADDR As Byte

    Protected ReadOnly Property REG_DATA_ADC_4_ADDR() As Byte
        Get
            Return Me._REG_DATA_ADC_4_ADDR
        End Get
    End Property
    Private _REG_DATA_ADC_4_ADDR As Byte

    Protected ReadOnly Property REG_DATA_ADC_5_ADDR() As Byte
        Get
            Return Me._REG_DATA_ADC_5_ADDR
        End Get
    End Property
    Private _REG_DATA_ADC_5_ADDR As Byte

    Protected ReadOnly Property REG_DATA_ADC_6_ADDR() As Byte
        Get
            Return Me._REG_DATA_ADC_6_ADDR
        End Get
    End Property
    Private _REG_DATA_ADC_6_ADDR As Byte

    Protected ReadOnly Property REG_DATA_ADC_7_ADDR() As Byte
        Get
            Return Me._REG_DATA_ADC_7_ADDR
        End Get
    End Property
    Private _REG_DATA_ADC_7_ADDR As Byte

    Protected ReadOnly Property REG_DATA_ADC_8_ADDR() As Byte
        Get
            Return Me._REG_DATA_ADC_8_ADDR
        End Get
    End Property
    Private _REG_DATA_ADC_8_ADDR As Byte

    Protected ReadOnly Property REG_DATA_ADC_9_ADDR() As Byte
        Get
            Return Me._REG_DATA_ADC_9_ADDR
        End Get
    End Property
    Private _REG_DATA_ADC_9_ADDR As Byte

    ''' <summary>
    ''' These are eight numbered OTP data addresses, from OTP1 to OTP8. Each reads its own field, so
    ''' nothing here forces them to be consecutive register numbers.
    ''' </summary>
    Protected ReadOnly Property REG_DATA_OTP1_ADDR() As Byte
        Get
            Return Me._REG_DATA_OTP1_ADDR
        End Get
    End Property
    Private _REG_DATA_OTP1_ADDR As Byte

    Protected ReadOnly Property REG_DATA_OTP2_ADDR() As Byte
        Get
            Return Me._REG_DATA_OTP2_ADDR
        End Get
    End Property
    Private _REG_DATA_OTP2_ADDR As Byte

    Protected ReadOnly Property REG_DATA_OTP3_ADDR() As Byte
        Get
            Return Me._REG_DATA_OTP3_ADDR
        End Get
    End Property
    Private _REG_DATA_OTP3_ADDR As Byte

    Protected ReadOnly Property REG_DATA_OTP4_ADDR() As Byte
        Get
            Return Me._REG_DATA_OTP4_ADDR
        End Get
    End Property
    Private _REG_DATA_OTP4_ADDR As Byte

    Protected ReadOnly Property REG_DATA_OTP5_ADDR() As Byte
        Get
            Return Me._REG_DATA_OTP5_ADDR
        End Get
    End Property
    Private _REG_DATA_OTP5_ADDR As Byte

    Protected ReadOnly Property REG_DATA_OTP6_ADDR() As Byte
        Get
            Return Me._REG_DATA_OTP6_ADDR
        End Get
    End Property
    Private _REG_DATA_OTP6_ADDR As Byte

    Protected ReadOnly Property REG_DATA_OTP7_ADDR() As Byte
        Get
            Return Me._REG_DATA_OTP7_ADDR
        End Get
    End Property
    Private _REG_DATA_OTP7_ADDR As Byte

    Protected ReadOnly Property REG_DATA_OTP8_ADDR() As Byte
        Get
            Return Me._REG_DATA_OTP8_ADDR
        End Get
    End Property
    Private _REG_DATA_OTP8_ADDR As Byte

    ''' <summary>
    ''' Three numbered PCM data addresses follow the same pattern, each with an independent field.
    ''' </summary>
    Protected ReadOnly Property REG_DATA_PCM1_ADDR() As Byte
        Get
            Return Me._REG_DATA_PCM1_ADDR
        End Get
    End Property
    Private _REG_DATA_PCM1_ADDR As Byte

    Protected ReadOnly Property REG_DATA_PCM2_ADDR() As Byte
        Get
            Return Me._REG_DATA_PCM2_ADDR
        End Get
    End Property
    Private _REG_DATA_PCM2_ADDR As Byte

    Protected ReadOnly Property REG_DATA_PCM3_ADDR() As Byte
        Get
            Return Me._REG_DATA_PCM3_ADDR
        End Get
    End Property
    Private _REG_DATA_PCM3_ADDR As Byte

    Protected ReadOnly Property REG_ENH_ADDR() As Byte
        Get
            Return Me._REG_ENH_ADDR
        End Get
    End Property
    Private _REG_ENH_ADDR As Byte

    Protected ReadOnly Property REG_ENV_ADDR() As Byte
        Get
            Return Me._REG_ENV_ADDR
        End Get
    End Property
    Private _REG_ENV_ADDR As Byte

    ''' <summary>
    ''' HLUT's counterpart, VLUT, sits at the end of this region because of the alphabetical order,
    ''' not next to it.
    ''' </summary>
    Protected ReadOnly Property REG_HLUT_ADDR() As Byte
        Get
            Return Me._REG_HLUT_ADDR
        End Get
    End Property
    Private _REG_HLUT_ADDR As Byte

    Protected ReadOnly Property REG_MBIAS_ADDR() As Byte
        Get
            Return Me._REG_MBIAS_ADDR
        End Get
    End Property
    Private _REG_MBIAS_ADDR As Byte

    Protected ReadOnly Property REG_OTP_CTRL_ADDR() As Byte
        Get
            Return Me._REG_OTP_CTRL_ADDR
        End Get
    End Property
    Private _REG_OTP_CTRL_ADDR As Byte

    Protected ReadOnly Property REG_PCM_CTRL_ADDR() As Byte
        Get
            Return Me._REG_PCM_CTRL_ADDR
        End Get
    End Property
    Private _REG_PCM_CTRL_ADDR As Byte

    Protected ReadOnly Property REG_PDETH_ADDR() As Byte
        Get
            Return Me._REG_PDETH_ADDR
        End Get
    End Property
    Private _REG_PDETH_ADDR As Byte

    Protected ReadOnly Property REG_PDETV_ADDR() As Byte
        Get
            Return Me._REG_PDETV_ADDR
        End Get
    End Property
    Private _REG_PDETV_ADDR As Byte

    ''' <summary>
    ''' The RXH block has 12 addresses: BIAS_1 to BIAS_4, LNA, PS_VGA, SET_1 to SET_4, SPARE1 and
    ''' SPARE2. The RXV block below mirrors it name for name.
    ''' </summary>
    Protected ReadOnly Property REG_RXH_BIAS_1_ADDR() As Byte
        Get
            Return Me._REG_RXH_BIAS_1_ADDR
        End Get
    End Property
    Private _REG_RXH_BIAS_1_ADDR As Byte

    Protected ReadOnly Property REG_RXH_BIAS_2_ADDR() As Byte
        Get
            Return Me._REG_RXH_BIAS_2_ADDR
        End Get
    End Property
    Private _REG_RXH_BIAS_2_ADDR As Byte

    Protected ReadOnly Property REG_RXH_BIAS_3_ADDR() As Byte
        Get
            Return Me._REG_RXH_BIAS_3_ADDR
        End Get
    End Property
    Private _REG_RXH_BIAS_3_ADDR As Byte

    Protected ReadOnly Property REG_RXH_BIAS_4_ADDR() As Byte
        Get
            Return Me._REG_RXH_BIAS_4_ADDR
        End Get
    End Property
    Private _REG_RXH_BIAS_4_ADDR As Byte

    Protected ReadOnly Property REG_RXH_LNA_ADDR() As Byte
        Get
            Return Me._REG_RXH_LNA_ADDR
        End Get
    End Property
    Private _REG_RXH_LNA_ADDR As Byte

    Protected ReadOnly Property REG_RXH_PS_VGA_ADDR() As Byte
        Get
            Return Me._REG_RXH_PS_VGA_ADDR
        End Get
    End Property
    Private _REG_RXH_PS_VGA_ADDR As Byte

    Protected ReadOnly Property REG_RXH_SET_1_ADDR() As Byte
        Get
            Return Me._REG_RXH_SET_1_ADDR
        End Get
    End Property
    Private _REG_RXH_SET_1_ADDR As Byte

    Protected ReadOnly Property REG_RXH_SET_2_ADDR() As Byte
        Get
            Return Me._REG_RXH_SET_2_ADDR
        End Get
    End Property
    Private _REG_RXH_SET_2_ADDR As Byte

    Protected ReadOnly Property REG_RXH_SET_3_ADDR() As Byte
        Get
            Return Me._REG_RXH_SET_3_ADDR
        End Get
    End Property
    Private _REG_RXH_SET_3_ADDR As Byte

    Protected ReadOnly Property REG_RXH_SET_4_ADDR() As Byte
        Get
            Return Me._REG_RXH_SET_4_ADDR
        End Get
    End Property
    Private _REG_RXH_SET_4_ADDR As Byte

    Protected ReadOnly Property REG_RXH_SPARE1_ADDR() As Byte
        Get
            Return Me._REG_RXH_SPARE1_ADDR
        End Get
    End Property
    Private _REG_RXH_SPARE1_ADDR As Byte

    Protected ReadOnly Property REG_RXH_SPARE2_ADDR() As Byte
        Get
            Return Me._REG_RXH_SPARE2_ADDR
        End Get
    End Property
    Private _REG_RXH_SPARE2_ADDR As Byte

    ''' <summary>
    ''' RXV repeats the 12 RXH names with its own fields. Changing one block does not affect the
    ''' other.
    ''' </summary>
    Protected ReadOnly Property REG_RXV_BIAS_1_ADDR() As Byte
        Get
            Return Me._REG_RXV_BIAS_1_ADDR
        End Get
    End Property
    Private _REG_RXV_BIAS_1_ADDR As Byte

    Protected ReadOnly Property REG_RXV_BIAS_2_ADDR() As Byte
        Get
            Return Me._REG_RXV_BIAS_2_ADDR
        End Get
    End Property
    Private _REG_RXV_BIAS_2_ADDR As Byte

    Protected ReadOnly Property REG_RXV_BIAS_3_ADDR() As Byte
        Get
            Return Me._REG_RXV_BIAS_3_ADDR
        End Get
    End Property
    Private _REG_RXV_BIAS_3_ADDR As Byte

    Protected ReadOnly Property REG_RXV_BIAS_4_ADDR() As Byte
        Get
            Return Me._REG_RXV_BIAS_4_ADDR
        End Get
    End Property
    Private _REG_RXV_BIAS_4_ADDR As Byte

    Protected ReadOnly Property REG_RXV_LNA_ADDR() As Byte
        Get
            Return Me._REG_RXV_LNA_ADDR
        End Get
    End Property
    Private _REG_RXV_LNA_ADDR As Byte

    Protected ReadOnly Property REG_RXV_PS_VGA_ADDR() As Byte
        Get
            Return Me._REG_RXV_PS_VGA_ADDR
        End Get
    End Property
    Private _REG_RXV_PS_VGA_ADDR As Byte

    Protected ReadOnly Property REG_RXV_SET_1_ADDR() As Byte
        Get
            Return Me._REG_RXV_SET_1_ADDR
        End Get
    End Property
    Private _REG_RXV_SET_1_ADDR As Byte

    Protected ReadOnly Property REG_RXV_SET_2_ADDR() As Byte
        Get
            Return Me._REG_RXV_SET_2_ADDR
        End Get
    End Property
    Private _REG_RXV_SET_2_ADDR As Byte

    Protected ReadOnly Property REG_RXV_SET_3_ADDR() As Byte
        Get
            Return Me._REG_RXV_SET_3_ADDR
        End Get
    End Property
    Private _REG_RXV_SET_3_ADDR As Byte

    Protected ReadOnly Property REG_RXV_SET_4_ADDR() As Byte
        Get
            Return Me._REG_RXV_SET_4_ADDR
        End Get
    End Property
    Private _REG_RXV_SET_4_ADDR As Byte

    Protected ReadOnly Property REG_RXV_SPARE1_ADDR() As Byte
        Get
            Return Me._REG_RXV_SPARE1_ADDR
        End Get
    End Property
    Private _REG_RXV_SPARE1_ADDR As Byte

    Protected ReadOnly Property REG_RXV_SPARE2_ADDR() As Byte
        Get
            Return Me._REG_RXV_SPARE2_ADDR
        End Get
    End Property
    Private _REG_RXV_SPARE2_ADDR As Byte

    ''' <summary>
    ''' SENS_CTRL and SENS_EN are separate addresses with separate fields, so each must be set on
    ''' its own.
    ''' </summary>
    Protected ReadOnly Property REG_SENS_CTRL_ADDR() As Byte
        Get
            Return Me._REG_SENS_CTRL_ADDR
        End Get
    End Property
    Private _REG_SENS_CTRL_ADDR As Byte

    Protected ReadOnly Property REG_SENS_EN_ADDR() As Byte
        Get
            Return Me._REG_SENS_EN_ADDR
        End Get
    End Property
    Private _REG_SENS_EN_ADDR As Byte

    ''' <summary>
    ''' The general spares are distinct from the RXH, RXV, TXH and TXV spares, which have their own
    ''' fields.
    ''' </summary>
    Protected ReadOnly Property REG_SPARE1_ADDR() As Byte
        Get
            Return Me._REG_SPARE1_ADDR
        End Get
    End Property
    Private _REG_SPARE1_ADDR As Byte

    Protected ReadOnly Property REG_SPARE2_ADDR() As Byte
        Get
            Return Me._REG_SPARE2_ADDR
        End Get
    End Property
    Private _REG_SPARE2_ADDR As Byte

    ''' <summary>
    ''' The TXH block has 13 addresses. It has BIAS_1 to BIAS_4, PS_VGA, SET_1 to SET_4 and two
    ''' spares, like the RX blocks, but DRV and PA take the place of LNA.
    ''' </summary>
    Protected ReadOnly Property REG_TXH_BIAS_1_ADDR() As Byte
        Get
            Return Me._REG_TXH_BIAS_1_ADDR
        End Get
    End Property
    Private _REG_TXH_BIAS_1_ADDR As Byte

    Protected ReadOnly Property REG_TXH_BIAS_2_ADDR() As Byte
        Get
            Return Me._REG_TXH_BIAS_2_ADDR
        End Get
    End Property
    Private _REG_TXH_BIAS_2_ADDR As Byte

    Protected ReadOnly Property REG_TXH_BIAS_3_ADDR() As Byte
        Get
            Return Me._REG_TXH_BIAS_3_ADDR
        End Get
    End Property
    Private _REG_TXH_BIAS_3_ADDR As Byte

    Protected ReadOnly Property REG_TXH_BIAS_4_ADDR() As Byte
        Get
            Return Me._REG_TXH_BIAS_4_ADDR
        End Get
    End Property
    Private _REG_TXH_BIAS_4_ADDR As Byte

    Protected ReadOnly Property REG_TXH_DRV_ADDR() As Byte
        Get
            Return Me._REG_TXH_DRV_ADDR
        End Get
    End Property
    Private _REG_TXH_DRV_ADDR As Byte

    Protected ReadOnly Property REG_TXH_PA_ADDR() As Byte
        Get
            Return Me._REG_TXH_PA_ADDR
        End Get
    End Property
    Private _REG_TXH_PA_ADDR As Byte

    Protected ReadOnly Property REG_TXH_PS_VGA_ADDR() As Byte
        Get
            Return Me._REG_TXH_PS_VGA_ADDR
        End Get
    End Property
    Private _REG_TXH_PS_VGA_ADDR As Byte

    Protected ReadOnly Property REG_TXH_SET_1_ADDR() As Byte
        Get
            Return Me._REG_TXH_SET_1_ADDR
        End Get
    End Property
    Private _REG_TXH_SET_1_ADDR As Byte

    Protected ReadOnly Property REG_TXH_SET_2_ADDR() As Byte
        Get
            Return Me._REG_TXH_SET_2_ADDR
        End Get
    End Property
    Private _REG_TXH_SET_2_ADDR As Byte

    Protected ReadOnly Property REG_TXH_SET_3_ADDR() As Byte
        Get
            Return Me._REG_TXH_SET_3_ADDR
        End Get
    End Property
    Private _REG_TXH_SET_3_ADDR As Byte

    Protected ReadOnly Property REG_TXH_SET_4_ADDR() As Byte
        Get
            Return Me._REG_TXH_SET_4_ADDR
        End Get
    End Property
    Private _REG_TXH_SET_4_ADDR As Byte

    Protected ReadOnly Property REG_TXH_SPARE1_ADDR() As Byte
        Get
            Return Me._REG_TXH_SPARE1_ADDR
        End Get
    End Property
    Private _REG_TXH_SPARE1_ADDR As Byte

    Protected ReadOnly Property REG_TXH_SPARE2_ADDR() As Byte
        Get
            Return Me._REG_TXH_SPARE2_ADDR
        End Get
    End Property
    Private _REG_TXH_SPARE2_ADDR As Byte

    ''' <summary>
    ''' TXV mirrors the 13 TXH names with separate fields.
    ''' </summary>
    Protected ReadOnly Property REG_TXV_BIAS_1_ADDR() As Byte
        Get
            Return Me._REG_TXV_BIAS_1_ADDR
        End Get
    End Property
    Private _REG_TXV_BIAS_1_ADDR As Byte

    Protected ReadOnly Property REG_TXV_BIAS_2_ADDR() As Byte
        Get
            Return Me._REG_TXV_BIAS_2_ADDR
        End Get
    End Property
    Private _REG_TXV_BIAS_2_ADDR As Byte

    Protected ReadOnly Property REG_TXV_BIAS_3_ADDR() As Byte
        Get
            Return Me._REG_TXV_BIAS_3_ADDR
        End Get
    End Property
    Private _REG_TXV_BIAS_3_ADDR As Byte

    Protected ReadOnly Property REG_TXV_BIAS_4_ADDR() As Byte
        Get
            Return Me._REG_TXV_BIAS_4_ADDR
        End Get
    End Property
    Private _REG_TXV_BIAS_4_ADDR As Byte

    Protected ReadOnly Property REG_TXV_DRV_ADDR() As Byte
        Get
            Return Me._REG_TXV_DRV_ADDR
        End Get
    End Property
    Private _REG_TXV_DRV_ADDR As Byte

    Protected ReadOnly Property REG_TXV_PA_ADDR() As Byte
        Get
            Return Me._REG_TXV_PA_ADDR
        End Get
    End Property
    Private _REG_TXV_PA_ADDR As Byte

    Protected ReadOnly Property REG_TXV_PS_VGA_ADDR() As Byte
        Get
            Return Me._REG_TXV_PS_VGA_ADDR
        End Get
    End Property
    Private _REG_TXV_PS_VGA_ADDR As Byte

    Protected ReadOnly Property REG_TXV_SET_1_ADDR() As Byte
        Get
            Return Me._REG_TXV_SET_1_ADDR
        End Get
    End Property
    Private _REG_TXV_SET_1_ADDR As Byte

    Protected ReadOnly Property REG_TXV_SET_2_ADDR() As Byte
        Get
            Return Me._REG_TXV_SET_2_ADDR
        End Get
    End Property
    Private _REG_TXV_SET_2_ADDR As Byte

    Protected ReadOnly Property REG_TXV_SET_3_ADDR() As Byte
        Get
            Return Me._REG_TXV_SET_3_ADDR
        End Get
    End Property
    Private _REG_TXV_SET_3_ADDR As Byte

    Protected ReadOnly Property REG_TXV_SET_4_ADDR() As Byte
        Get
            Return Me._REG_TXV_SET_4_ADDR
        End Get
    End Property
    Private _REG_TXV_SET_4_ADDR As Byte

    Protected ReadOnly Property REG_TXV_SPARE1_ADDR() As Byte
        Get
            Return Me._REG_TXV_SPARE1_ADDR
        End Get
    End Property
    Private _REG_TXV_SPARE1_ADDR As Byte

    Protected ReadOnly Property REG_TXV_SPARE2_ADDR() As Byte
        Get
            Return Me._REG_TXV_SPARE2_ADDR
        End Get
    End Property
    Private _REG_TXV_SPARE2_ADDR As Byte

    ''' <summary>
    ''' This is the last address in the region, the VLUT counterpart of HLUT.
    ''' </summary>
    Protected ReadOnly Property REG_VLUT_ADDR() As Byte
        Get
            Return Me._REG_VLUT_ADDR
        End Get
    End Property
    Private _REG_VLUT_ADDR As Byte

#End Region

#Region "Register Masks"

    ''' <summary>
    ''' Each mask is a UInteger, 32 bits wide, while the addresses are single bytes. Each one is
    ''' returned exactly as stored, and like the addresses it can only be set from inside this
    ''' class.
    ''' </summary>
    Protected ReadOnly Property REG_ADC_CLK_CTRL_READ_COMP_MASK() As UInteger
        Get
            Return Me._REG_ADC_CLK_CTRL_READ_COMP_MASK
        End Get
    End Property
    Private _REG_ADC_CLK_CTRL_READ_COMP_MASK As UInteger

    Protected ReadOnly Property REG_ADC_CTRL_READ_COMP_MASK() As UInteger
        Get
            Return Me._REG_ADC_CTRL_READ_COMP_MASK
        End Get
    End Property
    Private _REG_ADC_CTRL_READ_COMP_MASK As UInteger


    Protected ReadOnly Property REG_ADC_SEL1_READ_COMP_MASK() As UInteger
        Get
            Return Me._REG_ADC_SEL1_READ_COMP_MASK
        End Get
    End Property
    Private _REG_ADC_SEL1_READ_COMP_MASK As UInteger

    Protected ReadOnly Property REG_ADC_SEL2_READ_COMP_MASK() As UInteger
        Get
            Return Me._REG_ADC_SEL2_READ_COMP_MASK
        End Get
    End Property
    Private _REG_ADC_SEL2_READ_COMP_MASK As UInteger


    Protected ReadOnly Property REG_BIST_READ_COMP_MASK() As UInteger
        Get
            Return Me._REG_BIST_READ_COMP_MASK
        End Get
    End Property
    Private _REG_BIST_READ_COMP_MASK As UInteger

    Protected ReadOnly Property REG_CHIP_ID_READ_COMP_MASK() As UInteger
        Get
            Return Me._REG_CHIP_ID_READ_COMP_MASK
        End Get
    End Property
    Private _REG_CHIP_ID_READ_COMP_MASK As UInteger

    Protected ReadOnly Property REG_CRC_RESULT_READ_COMP_MASK() As UInteger
        Get
            Return Me._REG_CRC_RESULT_READ_COMP_MASK
        End Get
    End Property
    Private _REG_CRC_RESULT_READ_COMP_MASK As UInteger

    Protected ReadOnly Property REG_CTRL_CFG_READ_COMP_MASK() As UInteger
        Get
            Return Me._REG_CTRL_CFG_READ_COMP_MASK
        End Get
    End Property
    Private _REG_CTRL_CFG_READ_COMP_MASK As UInteger

    ''' <summary>
    ''' The DATA_ADC masks use the same text ordering as the addresses, so 10 through 19 come right
    ''' after 1.
    ''' </summary>
    Protected ReadOnly Property REG_DATA_ADC_1_READ_COMP_MASK() As UInteger
        Get
            Return Me._REG_DATA_ADC_1_READ_COMP_MASK
        End Get
    End Property
    Private _REG_DATA_ADC_1_READ_COMP_MASK As UInteger

    Protected ReadOnly Property REG_DATA_ADC_10_READ_COMP_MASK() As UInteger
        Get
            Return Me._REG_DATA_ADC_10_READ_COMP_MASK
        End Get
    End Property
    Private _REG_DATA_ADC_10_READ_COMP_MASK As UInteger

    Protected ReadOnly Property REG_DATA_ADC_11_READ_COMP_MASK() As UInteger
        Get
            Return Me._REG_DATA_ADC_11_READ_COMP_MASK
        End Get
    End Property
    Private _REG_DATA_ADC_11_READ_COMP_MASK As UInteger

    Protected ReadOnly Property REG_DATA_ADC_12_READ_COMP_MASK() As UInteger
        Get
            Return Me._REG_DATA_ADC_12_READ_COMP_MASK
        End Get
    End Property
    Private _REG_DATA_ADC_12_READ_COMP_MASK As UInteger

    Protected ReadOnly Property REG_DATA_ADC_13_READ_COMP_MASK() As UInteger
        Get
            Return Me._REG_DATA_ADC_13_READ_COMP_MASK
        End Get
    End Property
    Private _REG_DATA_ADC_13_READ_COMP_MASK As UInteger

    Protected ReadOnly Property REG_DATA_ADC_14_READ_COMP_MASK() As UInteger
        Get
            Return Me._REG_DATA_ADC_14_READ_COMP_MASK
        End Get
    End Property
    Private _REG_DATA_ADC_14_READ_COMP_MASK As UInteger

    Protected ReadOnly Property REG_DATA_ADC_15_READ_COMP_MASK() As UInteger
        Get
            Return Me._REG_DATA_ADC_15_READ_COMP_MASK
        End Get
    End Property
    Private _REG_DATA_ADC_15_READ_COMP_MASK As UInteger

    Protected ReadOnly Property REG_DATA_ADC_16_READ_COMP_MASK() As UInteger
        Get
            Return Me._REG_DATA_ADC_16_READ_COMP_MASK
        End Get
    End Property
    Private _REG_DATA_ADC_16_READ_COMP_MASK As UInteger

    Protected ReadOnly Property REG_DATA_ADC_17_READ_COMP_MASK() As UInteger
        Get
            Return Me._REG_DATA_ADC_17_READ_COMP_MASK
        End Get
    End Property
    Private _REG_DATA_ADC_17_READ_COMP_MASK As UInteger

    Protected ReadOnly Property REG_DATA_ADC_18_READ_COMP_MASK() As UInteger
        Get
            Return Me._REG_DATA_ADC_18_READ_COMP_MASK
        End Get
    End Property
    Private _REG_DATA_ADC_18_READ_COMP_MASK As UInteger

    ''' <summary>
    ''' In this region the masks run from ADC_CLK_CTRL through DATA_ADC_19, in the same order as the
    ''' matching addresses.
    ''' </summary>
    Protected ReadOnly Property REG_DATA_ADC_19_READ_COMP_MASK() As UInteger
        Get

            Return Me._REG_DATA_ADC_19_READ_COMP_MASK
        End Get
    End Property
    ''' <summary>
    ''' Like every mask field here, it reads 0 until it is assigned.
    ''' </summary>
    Private _REG_DATA_ADC_19_READ_COMP_MASK As UInteger

#End Region

End Class
