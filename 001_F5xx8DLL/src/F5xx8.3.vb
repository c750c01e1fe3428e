Imports NationalInstruments.VisaNS
Imports F5xx8_DLL.Communications
Imports Ivi.Visa
Imports System.ComponentModel
Imports System.Runtime.InteropServices
Imports F5xx8_DLL.Targets
Partial Public Class F5xx8
    Implements INotifyPropertyChanged

    ''' <summary>
    ''' A new Guid is made for each instance, so two objects created for the same board still carry
    ''' different ids.
    ''' </summary>
    Public idValue As Guid = Guid.NewGuid
    ''' <summary>
    ''' This stays Nothing unless a caller sets it. Reading .Value while it is empty throws
    ''' InvalidOperationException, so check HasValue first.
    ''' </summary>
    Public meType As Nullable(Of Global.F5xx8_DLL.F5xx8_DLL.DEVICE) = Nothing
#Region "USB defaults"
    ''' <summary>
    ''' In MPSSE a direction bit of 1 makes the pin an output, so &amp;HFF drives all eight high-bus
    ''' pins. The idle value &amp;H4 holds only bit 2 high.
    ''' </summary>
    Public _DEFAULT_FT_MPSSE_HIGH_BUS_IDLE_VALUE As Integer = &H4
    Public _DEFAULT_FT_MPSSE_HIGH_BUS_IDLE_DIR As Integer = &HFF
    ''' <summary>
    ''' The level-shift variant also drives all eight high-bus pins, and idles every one of them
    ''' high (&amp;HFF).
    ''' </summary>
    Public _DEFAULT_FT_MPSSE_LEV_SHIFT_HIGH_BUS_IDLE_VALUE As Integer = &HFF
    Public _DEFAULT_FT_MPSSE_LEV_SHIFT_HIGH_BUS_IDLE_DIR As Integer = &HFF
#End Region

    Public IsOpen As Boolean = False
    Public HasValidDriverHandle As Boolean = True
    Public pvt_TX_VGA_LUT_ENABLED As Boolean = True
    Public pvt_RX_VGA_LUT_ENABLED As Boolean = True
    ''' <summary>
    ''' CByte(0) converts to False, so the GPIO state starts False. Its name is also the last entry
    ''' in _FieldPropertyNames.
    ''' </summary>
    Public pvt_LNA_SW_GPIO_STATE As Boolean = Convert.ToBoolean(CByte(0))

#Region "'REGISTER MAP:'"
    Public READBACK_EVERY_WRITE As Boolean = False
    Public pvt_REGISTER_LOAD_IMMEDIATE As Global.F5xx8_DLL.F5xx8_DLL.RF_LOAD = Global.F5xx8_DLL.F5xx8_DLL.RF_LOAD.REGISTER_IMMEDIATE
    Public ChipAddress As Integer = 0
    Public ChipSelect As FtdiMpsseSpi.ChipSelect = FtdiMpsseSpi.ChipSelect.Cs0

    ''' <summary>
    ''' DEVICES(1) declares an upper bound of 1, so the array has two slots, index 0 and 1.
    ''' </summary>
    Public DEVICES(1) As Global.F5xx8_DLL.F5xx8_DLL.DeviceOptions
    Public pvt_autoStoreSetValuesInLUT As Boolean = True
    Public READ_MODIFY_WRITE As Boolean = False
    ''' <summary>
    ''' The addresses are auto-implemented properties with setters, so the values below are defaults
    ''' that callers can replace at run time. They are listed in name order, which puts DATA_ADC_10
    ''' to DATA_ADC_19 before DATA_ADC_2.
    ''' </summary>
    Public Property REG_ADC_CLK_CTRL_ADDR As Integer = 14
    Public Property REG_ADC_CTRL_ADDR As Integer = 13
    Public Property REG_ADC_SEL1_ADDR As Integer = 11
    Public Property REG_ADC_SEL2_ADDR As Integer = 12
    Public Property REG_BIST_ADDR As Integer = 9
    Public Property REG_CHIP_ID_ADDR As Integer = 8
    Public Property REG_CRC_RESULT_ADDR As Integer = 10
    ''' <summary>
    ''' The chip-wide registers lie between 0 and 31. No address property here points at 3, 4, 19,
    ''' 20, 43 to 47 or 59 to 63.
    ''' </summary>
    Public Property REG_CTRL_CFG_ADDR As Integer = 0
    ''' <summary>
    ''' DATA_ADC_n sits at 95 + n, so the 32 results fill 96 to 127. For example, DATA_ADC_17 is at
    ''' 95 + 17 = 112.
    ''' </summary>
    Public Property REG_DATA_ADC_1_ADDR As Integer = 96
    Public Property REG_DATA_ADC_10_ADDR As Integer = 105
    Public Property REG_DATA_ADC_11_ADDR As Integer = 106
    Public Property REG_DATA_ADC_12_ADDR As Integer = 107
    Public Property REG_DATA_ADC_13_ADDR As Integer = 108
    Public Property REG_DATA_ADC_14_ADDR As Integer = 109
    Public Property REG_DATA_ADC_15_ADDR As Integer = 110
    Public Property REG_DATA_ADC_16_ADDR As Integer = 111
    Public Property REG_DATA_ADC_17_ADDR As Integer = 112
    Public Property REG_DATA_ADC_18_ADDR As Integer = 113
    Public Property REG_DATA_ADC_19_ADDR As Integer = 114
    Public Property REG_DATA_ADC_2_ADDR As Integer = 97
    Public Property REG_DATA_ADC_20_ADDR As Integer = 115
    Public Property REG_DATA_ADC_21_ADDR As Integer = 116
    Public Property REG_DATA_ADC_22_ADDR As Integer = 117
    Public Property REG_DATA_ADC_23_ADDR As Integer = 118
    Public Property REG_DATA_ADC_24_ADDR As Integer = 119
    Public Property REG_DATA_ADC_25_ADDR As Integer = 120
    Public Property REG_DATA_ADC_26_ADDR As Integer = 121
    Public Property REG_DATA_ADC_27_ADDR As Integer = 122
    Public Property REG_DATA_ADC_28_ADDR As Integer = 123
    Public Property REG_DATA_ADC_29_ADDR As Integer = 124
    Public Property REG_DATA_ADC_3_ADDR As Integer = 98
    Public Property REG_DATA_ADC_30_ADDR As Integer = 125
    Public Property REG_DATA_ADC_31_ADDR As Integer = 126
    Public Property REG_DATA_ADC_32_ADDR As Integer = 127
    Public Property REG_DATA_ADC_4_ADDR As Integer = 99
    Public Property REG_DATA_ADC_5_ADDR As Integer = 100
    Public Property REG_DATA_ADC_6_ADDR As Integer = 101
    Public Property REG_DATA_ADC_7_ADDR As Integer = 102
    Public Property REG_DATA_ADC_8_ADDR As Integer = 103
    Public Property REG_DATA_ADC_9_ADDR As Integer = 104
    ''' <summary>
    ''' DATA_OTPn sits at 23 + n and fills 24 to 31. DATA_PCMn sits at 20 + n and fills 21 to 23.
    ''' </summary>
    Public Property REG_DATA_OTP1_ADDR As Integer = 24
    Public Property REG_DATA_OTP2_ADDR As Integer = 25
    Public Property REG_DATA_OTP3_ADDR As Integer = 26
    Public Property REG_DATA_OTP4_ADDR As Integer = 27
    Public Property REG_DATA_OTP5_ADDR As Integer = 28
    Public Property REG_DATA_OTP6_ADDR As Integer = 29
    Public Property REG_DATA_OTP7_ADDR As Integer = 30
    Public Property REG_DATA_OTP8_ADDR As Integer = 31
    Public Property REG_DATA_PCM1_ADDR As Integer = 21
    Public Property REG_DATA_PCM2_ADDR As Integer = 22
    Public Property REG_DATA_PCM3_ADDR As Integer = 23
    ''' <summary>
    ''' Each horizontal register is its vertical twin plus 16. ENV 32 pairs with ENH 48, RXV_LNA 33
    ''' with RXH_LNA 49, and so on up to PDETV 42 and PDETH 58. The per-element blocks follow the
    ''' same offset: 64 to 79 are vertical and 80 to 95 are horizontal.
    ''' </summary>
    Public Property REG_ENH_ADDR As Integer = 48
    Public Property REG_ENV_ADDR As Integer = 32
    Public Property REG_HLUT_ADDR As Integer = 2
    Public Property REG_MBIAS_ADDR As Integer = 5
    Public Property REG_OTP_CTRL_ADDR As Integer = 15
    Public Property REG_PCM_CTRL_ADDR As Integer = 16
    Public Property REG_PDETH_ADDR As Integer = 58
    Public Property REG_PDETV_ADDR As Integer = 42
    Public Property REG_RXH_BIAS_1_ADDR As Integer = 82
    Public Property REG_RXH_BIAS_2_ADDR As Integer = 86
    Public Property REG_RXH_BIAS_3_ADDR As Integer = 90
    Public Property REG_RXH_BIAS_4_ADDR As Integer = 94
    Public Property REG_RXH_LNA_ADDR As Integer = 49
    Public Property REG_RXH_PS_VGA_ADDR As Integer = 50
    ''' <summary>
    ''' In the horizontal per-element block, element n starts at 80 + 4*(n-1), in the order SET for
    ''' RX, SET for TX, BIAS for RX, BIAS for TX. For element 3 that gives RXH_SET_3 = 80 + 4*2 =
    ''' 88, TXH_SET_3 89, RXH_BIAS_3 90 and TXH_BIAS_3 91.
    ''' </summary>
    Public Property REG_RXH_SET_1_ADDR As Integer = 80
    Public Property REG_RXH_SET_2_ADDR As Integer = 84
    Public Property REG_RXH_SET_3_ADDR As Integer = 88
    Public Property REG_RXH_SET_4_ADDR As Integer = 92
    Public Property REG_RXH_SPARE1_ADDR As Integer = 51
    Public Property REG_RXH_SPARE2_ADDR As Integer = 52
    Public Property REG_RXV_BIAS_1_ADDR As Integer = 66
    Public Property REG_RXV_BIAS_2_ADDR As Integer = 70
    Public Property REG_RXV_BIAS_3_ADDR As Integer = 74
    Public Property REG_RXV_BIAS_4_ADDR As Integer = 78
    Public Property REG_RXV_LNA_ADDR As Integer = 33
    Public Property REG_RXV_PS_VGA_ADDR As Integer = 34
    ''' <summary>
    ''' The vertical block uses the same pattern from 64: RXV_SET_n = 64 + 4*(n-1), TXV_SET_n one
    ''' above, RXV_BIAS_n two above and TXV_BIAS_n three above. Element 4 therefore uses 76, 77, 78
    ''' and 79.
    ''' </summary>
    Public Property REG_RXV_SET_1_ADDR As Integer = 64
    Public Property REG_RXV_SET_2_ADDR As Integer = 68
    Public Property REG_RXV_SET_3_ADDR As Integer = 72
    Public Property REG_RXV_SET_4_ADDR As Integer = 76
    Public Property REG_RXV_SPARE1_ADDR As Integer = 35
    Public Property REG_RXV_SPARE2_ADDR As Integer = 36
    Public Property REG_SENS_CTRL_ADDR As Integer = 7
    Public Property REG_SENS_EN_ADDR As Integer = 6
    Public Property REG_SPARE1_ADDR As Integer = 17
    Public Property REG_SPARE2_ADDR As Integer = 18
    Public Property REG_TXH_BIAS_1_ADDR As Integer = 83
    Public Property REG_TXH_BIAS_2_ADDR As Integer = 87
    Public Property REG_TXH_BIAS_3_ADDR As Integer = 91
    Public Property REG_TXH_BIAS_4_ADDR As Integer = 95
    Public Property REG_TXH_DRV_ADDR As Integer = 54
    Public Property REG_TXH_PA_ADDR As Integer = 53
    Public Property REG_TXH_PS_VGA_ADDR As Integer = 55
    Public Property REG_TXH_SET_1_ADDR As Integer = 81
    Public Property REG_TXH_SET_2_ADDR As Integer = 85
    Public Property REG_TXH_SET_3_ADDR As Integer = 89
    Public Property REG_TXH_SET_4_ADDR As Integer = 93
    Public Property REG_TXH_SPARE1_ADDR As Integer = 56
    Public Property REG_TXH_SPARE2_ADDR As Integer = 57
    Public Property REG_TXV_BIAS_1_ADDR As Integer = 67
    Public Property REG_TXV_BIAS_2_ADDR As Integer = 71
    Public Property REG_TXV_BIAS_3_ADDR As Integer = 75
    Public Property REG_TXV_BIAS_4_ADDR As Integer = 79
    Public Property REG_TXV_DRV_ADDR As Integer = 38
    Public Property REG_TXV_PA_ADDR As Integer = 37
    Public Property REG_TXV_PS_VGA_ADDR As Integer = 39
    Public Property REG_TXV_SET_1_ADDR As Integer = 65
    Public Property REG_TXV_SET_2_ADDR As Integer = 69
    Public Property REG_TXV_SET_3_ADDR As Integer = 73
    Public Property REG_TXV_SET_4_ADDR As Integer = 77
    Public Property REG_TXV_SPARE1_ADDR As Integer = 40
    Public Property REG_TXV_SPARE2_ADDR As Integer = 41
    Public Property REG_VLUT_ADDR As Integer = 1
#Region "READBACK GROUP"
#Region "READBACK GROUP:  REG_ADC_CLK_CTRL"
    ''' <summary>
    ''' The masks are UInt32, but only the low 16 bits are set. &amp;HFFFF is the Integer 65535 and
    ''' widens cleanly. A full 32-bit mask would need &amp;HFFFFFFFFUI, because a plain
    ''' &amp;HFFFFFFFF is the Integer -1 and cannot become a UInt32. The trailing REG_READBACK_MASK
    ''' text names the fields of the register the mask belongs to.
    ''' </summary>
    Public Property REG_ADC_CLK_CTRL_READ_COMP_MASK() As UInt32 = &HFFFF 'REG_READBACK_MASK="count(Reg.ADC_CLK_CTRL?!ADC_CLK_LOW,Reg.ADC_CLK_CTRL?!ADC_CLK_HIGH,Reg.ADC_CLK_CTRL?!BASE_CLK_CTRL,Reg.ADC_CLK_CTRL?!ADC_AVG,Reg.ADC_CLK_CTRL?!RSV_ADC_CLK_CTRL)!=0"
#End Region
#Region "READBACK GROUP:  REG_ADC_CTRL"
    Public Property REG_ADC_CTRL_READ_COMP_MASK() As UInt32 = &HFFFF 'REG_READBACK_MASK="count(Reg.ADC_CTRL?!IDC_TEST,Reg.ADC_CTRL?!PD_DIFF_MODE,Reg.ADC_CTRL?!OSC_FREQ,Reg.ADC_CTRL?!OSC_EN,Reg.ADC_CTRL?!AOUT_SEL,Reg.ADC_CTRL?!AOUT_EN,Reg.ADC_CTRL?!LSB_SEL,Reg.ADC_CTRL?!CHOPPER_EN,Reg.ADC_CTRL?!ADC_I_X2,Reg.ADC_CTRL?!ADC_START,Reg.ADC_CTRL?!RSV_ADC_CTRL)!=0"
#End Region
#Region "READBACK GROUP:  REG_ADC_SEL1"
    Public Property REG_ADC_SEL1_READ_COMP_MASK() As UInt32 = &HFFFF 'REG_READBACK_MASK="count(Reg.ADC_SEL1?!PD_H4,Reg.ADC_SEL1?!PD_H3,Reg.ADC_SEL1?!PD_H2,Reg.ADC_SEL1?!PD_H1,Reg.ADC_SEL1?!PD_V4,Reg.ADC_SEL1?!PD_V3,Reg.ADC_SEL1?!PD_V2,Reg.ADC_SEL1?!PD_V1)!=0"
#End Region
#Region "READBACK GROUP:  REG_ADC_SEL2"
    Public Property REG_ADC_SEL2_READ_COMP_MASK() As UInt32 = &HFFFF 'REG_READBACK_MASK="count(Reg.ADC_SEL2?!PDREF_H4,Reg.ADC_SEL2?!PDREF_H3,Reg.ADC_SEL2?!PDREF_H2,Reg.ADC_SEL2?!PDREF_H1,Reg.ADC_SEL2?!PDREF_V4,Reg.ADC_SEL2?!PDREF_V3,Reg.ADC_SEL2?!PDREF_V2,Reg.ADC_SEL2?!PDREF_V1)!=0"
#End Region
#Region "READBACK GROUP:  REG_BIST"
    Public Property REG_BIST_READ_COMP_MASK() As UInt32 = &HFFFF 'REG_READBACK_MASK="count(Reg.BIST?!SRAM_SEL,Reg.BIST?!SRAM_CRC,Reg.BIST?!SRAM_BIST,Reg.BIST?!SRAM_INIT,Reg.BIST?!SRAM_DONE,Reg.BIST?!SRAM_ERR,Reg.BIST?!RSV_BIST)!=0"
#End Region
#Region "READBACK GROUP:  REG_CHIP_ID"
    Public Property REG_CHIP_ID_READ_COMP_MASK() As UInt32 = &HFFFF 'REG_READBACK_MASK="count(Reg.CHIP_ID?!ID_CLASS,Reg.CHIP_ID?!ID_FREQ,Reg.CHIP_ID?!BASE_REV,Reg.CHIP_ID?!METAL_REV,Reg.CHIP_ID?!VARIANTS)!=0"
#End Region
#Region "READBACK GROUP:  REG_CRC_RESULT"
    Public Property REG_CRC_RESULT_READ_COMP_MASK() As UInt32 = &HFFFF 'REG_READBACK_MASK="count(Reg.CRC_RESULT?!CRC_RESULT)!=0"
#End Region
#Region "READBACK GROUP:  REG_CTRL_CFG"
    ''' <summary>
    ''' Every other readback mask in this group is &amp;HFFFF, but this one is &amp;HBFF, binary
    ''' 0000 1011 1111 1111. Bits 0 to 9 and bit 11 are set; bit 10 and bits 12 to 15 are clear.
    ''' Keep it in step with the CTRL_CFG fields listed in the expression after it if those fields
    ''' move.
    ''' </summary>
    Public Property REG_CTRL_CFG_READ_COMP_MASK() As UInt32 = &HBFF 'REG_READBACK_MASK="count(Reg.CTRL_CFG?!SCAN_MODE,Reg.CTRL_CFG?!RESET,Reg.CTRL_CFG?!RSV_CTRL_CFG,Reg.CTRL_CFG?!SHIFTREG_ADDR_PROG,Reg.CTRL_CFG?!SHIFTREG_ADDR_EN_V,Reg.CTRL_CFG?!SHIFTREG_ADDR_EN_H,Reg.CTRL_CFG?!SA_IDX_H)!=0"
    ''' <summary>
    ''' This DATA_ADC_1 mask sits inside the CTRL_CFG region only by placement. Regions have no
    ''' effect on compilation. None of the DATA_ADC, DATA_OTP and DATA_PCM masks has a region of its
    ''' own.
    ''' </summary>
    Public Property REG_DATA_ADC_1_READ_COMP_MASK() As UInt32 = &HFFFF 'REG_READBACK_MASK="count(Reg.DATA_ADC_1?!ADC_VALUE_1,Reg.DATA_ADC_1?!ADC_DONE_1,Reg.DATA_ADC_1?!RSV_DATA_ADC_1)!=0"
#End Region
    Public Property REG_DATA_ADC_10_READ_COMP_MASK() As UInt32 = &HFFFF 'REG_READBACK_MASK="count(Reg.DATA_ADC_10?!ADC_VALUE_10,Reg.DATA_ADC_10?!ADC_DONE_10,Reg.DATA_ADC_10?!RSV_DATA_ADC_10)!=0"
    Public Property REG_DATA_ADC_11_READ_COMP_MASK() As UInt32 = &HFFFF 'REG_READBACK_MASK="count(Reg.DATA_ADC_11?!ADC_VALUE_11,Reg.DATA_ADC_11?!ADC_DONE_11,Reg.DATA_ADC_11?!RSV_DATA_ADC_11)!=0"
    Public Property REG_DATA_ADC_12_READ_COMP_MASK() As UInt32 = &HFFFF 'REG_READBACK_MASK="count(Reg.DATA_ADC_12?!ADC_VALUE_12,Reg.DATA_ADC_12?!ADC_DONE_12,Reg.DATA_ADC_12?!RSV_DATA_ADC_12)!=0"
    Public Property REG_DATA_ADC_13_READ_COMP_MASK() As UInt32 = &HFFFF 'REG_READBACK_MASK="count(Reg.DATA_ADC_13?!ADC_VALUE_13,Reg.DATA_ADC_13?!ADC_DONE_13,Reg.DATA_ADC_13?!RSV_DATA_ADC_13)!=0"
    Public Property REG_DATA_ADC_14_READ_COMP_MASK() As UInt32 = &HFFFF 'REG_READBACK_MASK="count(Reg.DATA_ADC_14?!ADC_VALUE_14,Reg.DATA_ADC_14?!ADC_DONE_14,Reg.DATA_ADC_14?!RSV_DATA_ADC_14)!=0"
    Public Property REG_DATA_ADC_15_READ_COMP_MASK() As UInt32 = &HFFFF 'REG_READBACK_MASK="count(Reg.DATA_ADC_15?!ADC_VALUE_15,Reg.DATA_ADC_15?!ADC_DONE_15,Reg.DATA_ADC_15?!RSV_DATA_ADC_15)!=0"
    Public Property REG_DATA_ADC_16_READ_COMP_MASK() As UInt32 = &HFFFF 'REG_READBACK_MASK="count(Reg.DATA_ADC_16?!ADC_VALUE_16,Reg.DATA_ADC_16?!ADC_DONE_16,Reg.DATA_ADC_16?!RSV_DATA_ADC_16)!=0"
    Public Property REG_DATA_ADC_17_READ_COMP_MASK() As UInt32 = &HFFFF 'REG_READBACK_MASK="count(Reg.DATA_ADC_17?!ADC_VALUE_17,Reg.DATA_ADC_17?!ADC_DONE_17,Reg.DATA_ADC_17?!RSV_DATA_ADC_17)!=0"
    Public Property REG_DATA_ADC_18_READ_COMP_MASK() As UInt32 = &HFFFF 'REG_READBACK_MASK="count(Reg.DATA_ADC_18?!ADC_VALUE_18,Reg.DATA_ADC_18?!ADC_DONE_18,Reg.DATA_ADC_18?!RSV_DATA_ADC_18)!=0"
    Public Property REG_DATA_ADC_19_READ_COMP_MASK() As UInt32 = &HFFFF 'REG_READBACK_MASK="count(Reg.DATA_ADC_19?!ADC_VALUE_19,Reg.DATA_ADC_19?!ADC_DONE_19,Reg.DATA_ADC_19?!RSV_DATA_ADC_19)!=0"
    Public Property REG_DATA_ADC_2_READ_COMP_MASK() As UInt32 = &HFFFF 'REG_READBACK_MASK="count(Reg.DATA_ADC_2?!ADC_VALUE_2,Reg.DATA_ADC_2?!ADC_DONE_2,Reg.DATA_ADC_2?!RSV_DATA_ADC_2)!=0"
    Public Property REG_DATA_ADC_20_READ_COMP_MASK() As UInt32 = &HFFFF 'REG_READBACK_MASK="count(Reg.DATA_ADC_20?!ADC_VALUE_20,Reg.DATA_ADC_20?!ADC_DONE_20,Reg.DATA_ADC_20?!RSV_DATA_ADC_20)!=0"
    Public Property REG_DATA_ADC_21_READ_COMP_MASK() As UInt32 = &HFFFF 'REG_READBACK_MASK="count(Reg.DATA_ADC_21?!ADC_VALUE_21,Reg.DATA_ADC_21?!ADC_DONE_21,Reg.DATA_ADC_21?!RSV_DATA_ADC_21)!=0"
    Public Property REG_DATA_ADC_22_READ_COMP_MASK() As UInt32 = &HFFFF 'REG_READBACK_MASK="count(Reg.DATA_ADC_22?!ADC_VALUE_22,Reg.DATA_ADC_22?!ADC_DONE_22,Reg.DATA_ADC_22?!RSV_DATA_ADC_22)!=0"
    Public Property REG_DATA_ADC_23_READ_COMP_MASK() As UInt32 = &HFFFF 'REG_READBACK_MASK="count(Reg.DATA_ADC_23?!ADC_VALUE_23,Reg.DATA_ADC_23?!ADC_DONE_23,Reg.DATA_ADC_23?!RSV_DATA_ADC_23)!=0"
    Public Property REG_DATA_ADC_24_READ_COMP_MASK() As UInt32 = &HFFFF 'REG_READBACK_MASK="count(Reg.DATA_ADC_24?!ADC_VALUE_24,Reg.DATA_ADC_24?!ADC_DONE_24,Reg.DATA_ADC_24?!RSV_DATA_ADC_24)!=0"
    Public Property REG_DATA_ADC_25_READ_COMP_MASK() As UInt32 = &HFFFF 'REG_READBACK_MASK="count(Reg.DATA_ADC_25?!ADC_VALUE_25,Reg.DATA_ADC_25?!ADC_DONE_25,Reg.DATA_ADC_25?!RSV_DATA_ADC_25)!=0"
    Public Property REG_DATA_ADC_26_READ_COMP_MASK() As UInt32 = &HFFFF 'REG_READBACK_MASK="count(Reg.DATA_ADC_26?!ADC_VALUE_26,Reg.DATA_ADC_26?!ADC_DONE_26,Reg.DATA_ADC_26?!RSV_DATA_ADC_26)!=0"
    Public Property REG_DATA_ADC_27_READ_COMP_MASK() As UInt32 = &HFFFF 'REG_READBACK_MASK="count(Reg.DATA_ADC_27?!ADC_VALUE_27,Reg.DATA_ADC_27?!ADC_DONE_27,Reg.DATA_ADC_27?!RSV_DATA_ADC_27)!=0"
    Public Property REG_DATA_ADC_28_READ_COMP_MASK() As UInt32 = &HFFFF 'REG_READBACK_MASK="count(Reg.DATA_ADC_28?!ADC_VALUE_28,Reg.DATA_ADC_28?!ADC_DONE_28,Reg.DATA_ADC_28?!RSV_DATA_ADC_28)!=0"
    Public Property REG_DATA_ADC_29_READ_COMP_MASK() As UInt32 = &HFFFF 'REG_READBACK_MASK="count(Reg.DATA_ADC_29?!ADC_VALUE_29,Reg.DATA_ADC_29?!ADC_DONE_29,Reg.DATA_ADC_29?!RSV_DATA_ADC_29)!=0"
    Public Property REG_DATA_ADC_3_READ_COMP_MASK() As UInt32 = &HFFFF 'REG_READBACK_MASK="count(Reg.DATA_ADC_3?!ADC_VALUE_3,Reg.DATA_ADC_3?!ADC_DONE_3,Reg.DATA_ADC_3?!RSV_DATA_ADC_3)!=0"
    Public Property REG_DATA_ADC_30_READ_COMP_MASK() As UInt32 = &HFFFF 'REG_READBACK_MASK="count(Reg.DATA_ADC_30?!ADC_VALUE_30,Reg.DATA_ADC_30?!ADC_DONE_30,Reg.DATA_ADC_30?!RSV_DATA_ADC_30)!=0"
    Public Property REG_DATA_ADC_31_READ_COMP_MASK() As UInt32 = &HFFFF 'REG_READBACK_MASK="count(Reg.DATA_ADC_31?!ADC_VALUE_31,Reg.DATA_ADC_31?!ADC_DONE_31,Reg.DATA_ADC_31?!RSV_DATA_ADC_31)!=0"
    Public Property REG_DATA_ADC_32_READ_COMP_MASK() As UInt32 = &HFFFF 'REG_READBACK_MASK="count(Reg.DATA_ADC_32?!ADC_VALUE_32,Reg.DATA_ADC_32?!ADC_DONE_32,Reg.DATA_ADC_32?!RSV_DATA_ADC_32)!=0"
    Public Property REG_DATA_ADC_4_READ_COMP_MASK() As UInt32 = &HFFFF 'REG_READBACK_MASK="count(Reg.DATA_ADC_4?!ADC_VALUE_4,Reg.DATA_ADC_4?!ADC_DONE_4,Reg.DATA_ADC_4?!RSV_DATA_ADC_4)!=0"
    Public Property REG_DATA_ADC_5_READ_COMP_MASK() As UInt32 = &HFFFF 'REG_READBACK_MASK="count(Reg.DATA_ADC_5?!ADC_VALUE_5,Reg.DATA_ADC_5?!ADC_DONE_5,Reg.DATA_ADC_5?!RSV_DATA_ADC_5)!=0"
    Public Property REG_DATA_ADC_6_READ_COMP_MASK() As UInt32 = &HFFFF 'REG_READBACK_MASK="count(Reg.DATA_ADC_6?!ADC_VALUE_6,Reg.DATA_ADC_6?!ADC_DONE_6,Reg.DATA_ADC_6?!RSV_DATA_ADC_6)!=0"
    Public Property REG_DATA_ADC_7_READ_COMP_MASK() As UInt32 = &HFFFF 'REG_READBACK_MASK="count(Reg.DATA_ADC_7?!ADC_VALUE_7,Reg.DATA_ADC_7?!ADC_DONE_7,Reg.DATA_ADC_7?!RSV_DATA_ADC_7)!=0"
    Public Property REG_DATA_ADC_8_READ_COMP_MASK() As UInt32 = &HFFFF 'REG_READBACK_MASK="count(Reg.DATA_ADC_8?!ADC_VALUE_8,Reg.DATA_ADC_8?!ADC_DONE_8,Reg.DATA_ADC_8?!RSV_DATA_ADC_8)!=0"
    Public Property REG_DATA_ADC_9_READ_COMP_MASK() As UInt32 = &HFFFF 'REG_READBACK_MASK="count(Reg.DATA_ADC_9?!ADC_VALUE_9,Reg.DATA_ADC_9?!ADC_DONE_9,Reg.DATA_ADC_9?!RSV_DATA_ADC_9)!=0"
    ''' <summary>
    ''' According to the trailing expressions, each DATA_OTP address carries two OTP words:
    ''' DATA_OTPn holds DATA_OTP_REG(2n-1) and DATA_OTP_REG(2n-2). For example, DATA_OTP3 at 26
    ''' pairs REG5 with REG4. The constructor resets them in the same pairs.
    ''' </summary>
    Public Property REG_DATA_OTP1_READ_COMP_MASK() As UInt32 = &HFFFF 'REG_READBACK_MASK="count(Reg.DATA_OTP_REG1?!DATA_OTP_REG1,Reg.DATA_OTP_REG0?!DATA_OTP_REG0)!=0"
    Public Property REG_DATA_OTP2_READ_COMP_MASK() As UInt32 = &HFFFF 'REG_READBACK_MASK="count(Reg.DATA_OTP_REG3?!DATA_OTP_REG3,Reg.DATA_OTP_REG2?!DATA_OTP_REG2)!=0"
    Public Property REG_DATA_OTP3_READ_COMP_MASK() As UInt32 = &HFFFF 'REG_READBACK_MASK="count(Reg.DATA_OTP_REG5?!DATA_OTP_REG5,Reg.DATA_OTP_REG4?!DATA_OTP_REG4)!=0"
    Public Property REG_DATA_OTP4_READ_COMP_MASK() As UInt32 = &HFFFF 'REG_READBACK_MASK="count(Reg.DATA_OTP_REG7?!DATA_OTP_REG7,Reg.DATA_OTP_REG6?!DATA_OTP_REG6)!=0"
    Public Property REG_DATA_OTP5_READ_COMP_MASK() As UInt32 = &HFFFF 'REG_READBACK_MASK="count(Reg.DATA_OTP_REG9?!DATA_OTP_REG9,Reg.DATA_OTP_REG8?!DATA_OTP_REG8)!=0"
    Public Property REG_DATA_OTP6_READ_COMP_MASK() As UInt32 = &HFFFF 'REG_READBACK_MASK="count(Reg.DATA_OTP_REG11?!DATA_OTP_REG11,Reg.DATA_OTP_REG10?!DATA_OTP_REG10)!=0"
    Public Property REG_DATA_OTP7_READ_COMP_MASK() As UInt32 = &HFFFF 'REG_READBACK_MASK="count(Reg.DATA_OTP_REG13?!DATA_OTP_REG13,Reg.DATA_OTP_REG12?!DATA_OTP_REG12)!=0"
    Public Property REG_DATA_OTP8_READ_COMP_MASK() As UInt32 = &HFFFF 'REG_READBACK_MASK="count(Reg.DATA_OTP_REG15?!DATA_OTP_REG15,Reg.DATA_OTP_REG14?!DATA_OTP_REG14)!=0"
    ''' <summary>
    ''' The expression names this register PCM_DATA_1, while its address property is
    ''' REG_DATA_PCM1_ADDR. Search under both names when tracing it.
    ''' </summary>
    Public Property REG_DATA_PCM1_READ_COMP_MASK() As UInt32 = &HFFFF 'REG_READBACK_MASK="count(Reg.PCM_DATA_1?!DATA_CH1,Reg.PCM_DATA_1?!RSV_PCM_DATA_1)!=0"
    Public Property REG_DATA_PCM2_READ_COMP_MASK() As UInt32 = &HFFFF 'REG_READBACK_MASK="count(Reg.PCM_DATA_2?!DATA_CH2,Reg.PCM_DATA_2?!RSV_PCM_DATA_2)!=0"
    Public Property REG_DATA_PCM3_READ_COMP_MASK() As UInt32 = &HFFFF 'REG_READBACK_MASK="count(Reg.PCM_DATA_3?!DATA_CH3,Reg.PCM_DATA_3?!RSV_PCM_DATA_3)!=0"
#Region "READBACK GROUP:  REG_ENH"
    Public Property REG_ENH_READ_COMP_MASK() As UInt32 = &HFFFF 'REG_READBACK_MASK="count(Reg.ENH?!TXH_PA_EN,Reg.ENH?!TXH_DA_EN,Reg.ENH?!TXH_PS_EN,Reg.ENH?!TXH_VGA2_EN,Reg.ENH?!TXH_VGA1_EN,Reg.ENH?!RXH_LNA1_EN,Reg.ENH?!RXH_LNA2_EN,Reg.ENH?!RXH_PS_EN,Reg.ENH?!RXH_VGA_EN,Reg.ENH?!RSV_ENH_15_13,Reg.ENH?!RSV_ENH_7_4)!=0"
#End Region
#Region "READBACK GROUP:  REG_ENV"
    Public Property REG_ENV_READ_COMP_MASK() As UInt32 = &HFFFF 'REG_READBACK_MASK="count(Reg.ENV?!RXV_LNA1_EN,Reg.ENV?!RXV_LNA2_EN,Reg.ENV?!RXV_VGA_EN,Reg.ENV?!RXV_PS_EN,Reg.ENV?!TXV_VGA1_EN,Reg.ENV?!TXV_VGA2_EN,Reg.ENV?!TXV_PS_EN,Reg.ENV?!TXV_DA_EN,Reg.ENV?!TXV_PA_EN,Reg.ENV?!RSV_ENV_15_13,Reg.ENV?!RSV_ENV_7_4)!=0"
#End Region
#Region "READBACK GROUP:  REG_HLUT"
    Public Property REG_HLUT_READ_COMP_MASK() As UInt32 = &HFFFF 'REG_READBACK_MASK="count(Reg.HLUT?!H1_EN,Reg.HLUT?!H2_EN,Reg.HLUT?!H3_EN,Reg.HLUT?!H4_EN,Reg.HLUT?!RSV_HLUT,Reg.HLUT?!HLUT_PTR,Reg.HLUT?!HLUT_TRN)!=0"
#End Region
#Region "READBACK GROUP:  REG_MBIAS"
    Public Property REG_MBIAS_READ_COMP_MASK() As UInt32 = &HFFFF 'REG_READBACK_MASK="count(Reg.MBIAS?!PTADJ,Reg.MBIAS?!PTAT2_SLOPE,Reg.MBIAS?!SCTAT_EN,Reg.MBIAS?!SCTAT_TRIM,Reg.MBIAS?!SCTAT_CTRL)!=0"
#End Region
#Region "READBACK GROUP:  REG_OTP_CTRL"
    Public Property REG_OTP_CTRL_READ_COMP_MASK() As UInt32 = &HFFFF 'REG_READBACK_MASK="count(Reg.OTP_CTRL?!OTP_WR_BIT,Reg.OTP_CTRL?!OTP_RW_ADDRESS,Reg.OTP_CTRL?!OTP_PROG,Reg.OTP_CTRL?!OTP_POR,Reg.OTP_CTRL?!OTP_CUR,Reg.OTP_CTRL?!OTP_READ,Reg.OTP_CTRL?!OTP_EN,Reg.OTP_CTRL?!RSV_OPT_CTRL)!=0"
#End Region
#Region "READBACK GROUP:  REG_PCM_CTRL"
    Public Property REG_PCM_CTRL_READ_COMP_MASK() As UInt32 = &HFFFF 'REG_READBACK_MASK="count(Reg.PCM_CTRL?!PCM_START,Reg.PCM_CTRL?!PCM_CH_SEL,Reg.PCM_CTRL?!PCM_CLK_DIV,Reg.PCM_CTRL?!RSV_PCM_CTRL)!=0"
#End Region
#Region "READBACK GROUP:  REG_PDETH"
    Public Property REG_PDETH_READ_COMP_MASK() As UInt32 = &HFFFF 'REG_READBACK_MASK="count(Reg.PDETH?!SW_BIAS_H,Reg.PDETH?!PDETH_AMPEN,Reg.PDETH?!PDETH_RANGE,Reg.PDETH?!PDETH_ATEST,Reg.PDETH?!RSV_PDETH)!=0"
#End Region
#Region "READBACK GROUP:  REG_PDETV"
    Public Property REG_PDETV_READ_COMP_MASK() As UInt32 = &HFFFF 'REG_READBACK_MASK="count(Reg.PDETV?!SW_BIAS_V,Reg.PDETV?!PDETV_AMPEN,Reg.PDETV?!PDETV_RANGE,Reg.PDETV?!PDETV_ATEST,Reg.PDETV?!RSV_PDETV)!=0"
#End Region
#Region "READBACK GROUP:  REG_RXH_BIAS_1"
    Public Property REG_RXH_BIAS_1_READ_COMP_MASK() As UInt32 = &HFFFF 'REG_READBACK_MASK="count(Reg.RXH_BIAS_1?!RXH_GAIN_MODE_1,Reg.RXH_BIAS_1?!RXH_CH_BIAS_1,Reg.RXH_BIAS_1?!RSV_RXH_BIAS_1)!=0"
#End Region
#Region "READBACK GROUP:  REG_RXH_BIAS_2"
    Public Property REG_RXH_BIAS_2_READ_COMP_MASK() As UInt32 = &HFFFF 'REG_READBACK_MASK="count(Reg.RXH_BIAS_2?!RXH_GAIN_MODE_2,Reg.RXH_BIAS_2?!RXH_CH_BIAS_2,Reg.RXH_BIAS_2?!RSV_RXH_BIAS_2)!=0"
#End Region
#Region "READBACK GROUP:  REG_RXH_BIAS_3"
    Public Property REG_RXH_BIAS_3_READ_COMP_MASK() As UInt32 = &HFFFF 'REG_READBACK_MASK="count(Reg.RXH_BIAS_3?!RXH_GAIN_MODE_3,Reg.RXH_BIAS_3?!RXH_CH_BIAS_3,Reg.RXH_BIAS_3?!RSV_RXH_BIAS_3)!=0"
#End Region
#Region "READBACK GROUP:  REG_RXH_BIAS_4"
    Public Property REG_RXH_BIAS_4_READ_COMP_MASK() As UInt32 = &HFFFF 'REG_READBACK_MASK="count(Reg.RXH_BIAS_4?!RXH_GAIN_MODE_4,Reg.RXH_BIAS_4?!RXH_CH_BIAS_4,Reg.RXH_BIAS_4?!RSV_RXH_BIAS_4)!=0"
#End Region
#Region "READBACK GROUP:  REG_RXH_LNA"
    Public Property REG_RXH_LNA_READ_COMP_MASK() As UInt32 = &HFFFF 'REG_READBACK_MASK="count(Reg.RXH_LNA?!RXH_LINMODE_EXTPINEN,Reg.RXH_LNA?!RXH_LINMODE,Reg.RXH_LNA?!RXH_LNA1_BIAS,Reg.RXH_LNA?!RXH_LNA1_PT,Reg.RXH_LNA?!RXH_LNA2_BIAS,Reg.RXH_LNA?!RXH_LNA2_PT,Reg.RXH_LNA?!RSV_RXH_LNA)!=0"
#End Region
#Region "READBACK GROUP:  REG_RXH_PS_VGA"
    Public Property REG_RXH_PS_VGA_READ_COMP_MASK() As UInt32 = &HFFFF 'REG_READBACK_MASK="count(Reg.RXH_PS_VGA?!RXH_PS_BIAS,Reg.RXH_PS_VGA?!RXH_PS_PT,Reg.RXH_PS_VGA?!RXH_PS_CORR,Reg.RXH_PS_VGA?!RXH_GAIN_CORR,Reg.RXH_PS_VGA?!RXH_PHASE_CORR,Reg.RXH_PS_VGA?!RSV_RXH_6_5,Reg.RXH_PS_VGA?!RXH_VGA_BIAS,Reg.RXH_PS_VGA?!RXH_VGA_PT,Reg.RXH_PS_VGA?!RSV_RXH_PS_VGA)!=0"
#End Region
#Region "READBACK GROUP:  REG_RXH_SET_1"
    Public Property REG_RXH_SET_1_READ_COMP_MASK() As UInt32 = &HFFFF 'REG_READBACK_MASK="count(Reg.RXH_SET_1?!RXH_PHASE_CTRL_1,Reg.RXH_SET_1?!RXH_GAIN_CTRL_1,Reg.RXH_SET_1?!RXH_VGA_LUT_VALUE_1)!=0"
#End Region
#Region "READBACK GROUP:  REG_RXH_SET_2"
    Public Property REG_RXH_SET_2_READ_COMP_MASK() As UInt32 = &HFFFF 'REG_READBACK_MASK="count(Reg.RXH_SET_2?!RXH_PHASE_CTRL_2,Reg.RXH_SET_2?!RXH_GAIN_CTRL_2,Reg.RXH_SET_2?!RXH_VGA_LUT_VALUE_2)!=0"
#End Region
#Region "READBACK GROUP:  REG_RXH_SET_3"
    Public Property REG_RXH_SET_3_READ_COMP_MASK() As UInt32 = &HFFFF 'REG_READBACK_MASK="count(Reg.RXH_SET_3?!RXH_PHASE_CTRL_3,Reg.RXH_SET_3?!RXH_GAIN_CTRL_3,Reg.RXH_SET_3?!RXH_VGA_LUT_VALUE_3)!=0"
#End Region
#Region "READBACK GROUP:  REG_RXH_SET_4"
    Public Property REG_RXH_SET_4_READ_COMP_MASK() As UInt32 = &HFFFF 'REG_READBACK_MASK="count(Reg.RXH_SET_4?!RXH_PHASE_CTRL_4,Reg.RXH_SET_4?!RXH_GAIN_CTRL_4,Reg.RXH_SET_4?!RXH_VGA_LUT_VALUE_4)!=0"
#End Region
#Region "READBACK GROUP:  REG_RXH_SPARE1"
    Public Property REG_RXH_SPARE1_READ_COMP_MASK() As UInt32 = &HFFFF 'REG_READBACK_MASK="count(Reg.RXH_SPARE1?!RSV_RXH_SPARE1)!=0"
#End Region
#Region "READBACK GROUP:  REG_RXH_SPARE2"
    Public Property REG_RXH_SPARE2_READ_COMP_MASK() As UInt32 = &HFFFF 'REG_READBACK_MASK="count(Reg.RXH_SPARE2?!RSV_RXH_SPARE2)!=0"
#End Region
#Region "READBACK GROUP:  REG_RXV_BIAS_1"
    Public Property REG_RXV_BIAS_1_READ_COMP_MASK() As UInt32 = &HFFFF 'REG_READBACK_MASK="count(Reg.RXV_BIAS_1?!RXV_GAIN_MODE_1,Reg.RXV_BIAS_1?!RXV_CH_BIAS_1,Reg.RXV_BIAS_1?!RSV_RXV_BIAS_1)!=0"
#End Region
#Region "READBACK GROUP:  REG_RXV_BIAS_2"
    Public Property REG_RXV_BIAS_2_READ_COMP_MASK() As UInt32 = &HFFFF 'REG_READBACK_MASK="count(Reg.RXV_BIAS_2?!RXV_GAIN_MODE_2,Reg.RXV_BIAS_2?!RXV_CH_BIAS_2,Reg.RXV_BIAS_2?!RSV_RXV_BIAS_2)!=0"
#End Region
#Region "READBACK GROUP:  REG_RXV_BIAS_3"
    Public Property REG_RXV_BIAS_3_READ_COMP_MASK() As UInt32 = &HFFFF 'REG_READBACK_MASK="count(Reg.RXV_BIAS_3?!RXV_GAIN_MODE_3,Reg.RXV_BIAS_3?!RXV_CH_BIAS_3,Reg.RXV_BIAS_3?!RSV_RXV_BIAS_3)!=0"
#End Region
#Region "READBACK GROUP:  REG_RXV_BIAS_4"
    Public Property REG_RXV_BIAS_4_READ_COMP_MASK() As UInt32 = &HFFFF 'REG_READBACK_MASK="count(Reg.RXV_BIAS_4?!RXV_GAIN_MODE_4,Reg.RXV_BIAS_4?!RXV_CH_BIAS_4,Reg.RXV_BIAS_4?!RSV_RXV_BIAS_4)!=0"
#End Region
#Region "READBACK GROUP:  REG_RXV_LNA"
    Public Property REG_RXV_LNA_READ_COMP_MASK() As UInt32 = &HFFFF 'REG_READBACK_MASK="count(Reg.RXV_LNA?!RXV_LINMODE_EXTPINEN,Reg.RXV_LNA?!RXV_LINMODE,Reg.RXV_LNA?!RXV_LNA1_BIAS,Reg.RXV_LNA?!RXV_LNA1_PT,Reg.RXV_LNA?!RXV_LNA2_BIAS,Reg.RXV_LNA?!RXV_LNA2_PT,Reg.RXV_LNA?!RSV_RXV_LNA)!=0"
#End Region
#Region "READBACK GROUP:  REG_RXV_PS_VGA"
    Public Property REG_RXV_PS_VGA_READ_COMP_MASK() As UInt32 = &HFFFF 'REG_READBACK_MASK="count(Reg.RXV_PS_VGA?!RXV_PS_BIAS,Reg.RXV_PS_VGA?!RXV_PS_PT,Reg.RXV_PS_VGA?!RXV_PS_CORR,Reg.RXV_PS_VGA?!RXV_GAIN_CORR,Reg.RXV_PS_VGA?!RXV_PHASE_CORR,Reg.RXV_PS_VGA?!RSV_RXV_6_5,Reg.RXV_PS_VGA?!RXV_VGA_BIAS,Reg.RXV_PS_VGA?!RXV_VGA_PT,Reg.RXV_PS_VGA?!RSV_RXV_PS_VGA)!=0"
#End Region
#Region "READBACK GROUP:  REG_RXV_SET_1"
    Public Property REG_RXV_SET_1_READ_COMP_MASK() As UInt32 = &HFFFF 'REG_READBACK_MASK="count(Reg.RXV_SET_1?!RXV_PHASE_CTRL_1,Reg.RXV_SET_1?!RXV_GAIN_CTRL_1,Reg.RXV_SET_1?!RXV_VGA_LUT_VALUE_1)!=0"
#End Region
#Region "READBACK GROUP:  REG_RXV_SET_2"
    Public Property REG_RXV_SET_2_READ_COMP_MASK() As UInt32 = &HFFFF 'REG_READBACK_MASK="count(Reg.RXV_SET_2?!RXV_PHASE_CTRL_2,Reg.RXV_SET_2?!RXV_GAIN_CTRL_2,Reg.RXV_SET_2?!RXV_VGA_LUT_VALUE_2)!=0"
#End Region
#Region "READBACK GROUP:  REG_RXV_SET_3"
    Public Property REG_RXV_SET_3_READ_COMP_MASK() As UInt32 = &HFFFF 'REG_READBACK_MASK="count(Reg.RXV_SET_3?!RXV_PHASE_CTRL_3,Reg.RXV_SET_3?!RXV_GAIN_CTRL_3,Reg.RXV_SET_3?!RXV_VGA_LUT_VALUE_3)!=0"
#End Region
#Region "READBACK GROUP:  REG_RXV_SET_4"
    Public Property REG_RXV_SET_4_READ_COMP_MASK() As UInt32 = &HFFFF 'REG_READBACK_MASK="count(Reg.RXV_SET_4?!RXV_PHASE_CTRL_4,Reg.RXV_SET_4?!RXV_GAIN_CTRL_4,Reg.RXV_SET_4?!RXV_VGA_LUT_VALUE_4)!=0"
#End Region
#Region "READBACK GROUP:  REG_RXV_SPARE1"
    Public Property REG_RXV_SPARE1_READ_COMP_MASK() As UInt32 = &HFFFF 'REG_READBACK_MASK="count(Reg.RXV_SPARE1?!RSV_RXV_SPARE1)!=0"
#End Region
#Region "READBACK GROUP:  REG_RXV_SPARE2"
    Public Property REG_RXV_SPARE2_READ_COMP_MASK() As UInt32 = &HFFFF 'REG_READBACK_MASK="count(Reg.RXV_SPARE2?!RSV_RXV_SPARE2)!=0"
#End Region
#Region "READBACK GROUP:  REG_SENS_CTRL"
    Public Property REG_SENS_CTRL_READ_COMP_MASK() As UInt32 = &HFFFF 'REG_READBACK_MASK="count(Reg.SENS_CTRL?!TSENS_CHOPPER_EN,Reg.SENS_CTRL?!PD_BIAS_EN,Reg.SENS_CTRL?!PD_BIAS_CTRL,Reg.SENS_CTRL?!PD_BIAS_PROF,Reg.SENS_CTRL?!PD_BIAS_BUF_PROF,Reg.SENS_CTRL?!PD_BIAS_BUF_CTRL,Reg.SENS_CTRL?!HTX1_PDET_EN,Reg.SENS_CTRL?!VTX1_PDET_EN,Reg.SENS_CTRL?!RSV_SENS_CTRL)!=0"
#End Region
#Region "READBACK GROUP:  REG_SENS_EN"
    Public Property REG_SENS_EN_READ_COMP_MASK() As UInt32 = &HFFFF 'REG_READBACK_MASK="count(Reg.SENS_EN?!HTX2_PDET_EN,Reg.SENS_EN?!VTX2_PDET_EN,Reg.SENS_EN?!HTX3_PDET_EN,Reg.SENS_EN?!VTX3_PDET_EN,Reg.SENS_EN?!HTX4_PDET_EN,Reg.SENS_EN?!VTX4_PDET_EN,Reg.SENS_EN?!TSENS_EN,Reg.SENS_EN?!TSENS_SEL,Reg.SENS_EN?!RSV_SENS_EN,Reg.SENS_EN?!MBIAS_EN,Reg.SENS_EN?!VBG_SEL)!=0"
#End Region
#Region "READBACK GROUP:  REG_SPARE1"
    Public Property REG_SPARE1_READ_COMP_MASK() As UInt32 = &HFFFF 'REG_READBACK_MASK="count(Reg.SPARE1?!RSV_SPARE1)!=0"
#End Region
#Region "READBACK GROUP:  REG_SPARE2"
    Public Property REG_SPARE2_READ_COMP_MASK() As UInt32 = &HFFFF 'REG_READBACK_MASK="count(Reg.SPARE2?!RSV_SPARE2)!=0"
#End Region
#Region "READBACK GROUP:  REG_TXH_BIAS_1"
    Public Property REG_TXH_BIAS_1_READ_COMP_MASK() As UInt32 = &HFFFF 'REG_READBACK_MASK="count(Reg.TXH_BIAS_1?!TXH_GAIN_MODE_1,Reg.TXH_BIAS_1?!TXH_CH_BIAS_1,Reg.TXH_BIAS_1?!RSV_TXH_BIAS_1)!=0"
#End Region
#Region "READBACK GROUP:  REG_TXH_BIAS_2"
    Public Property REG_TXH_BIAS_2_READ_COMP_MASK() As UInt32 = &HFFFF 'REG_READBACK_MASK="count(Reg.TXH_BIAS_2?!TXH_GAIN_MODE_2,Reg.TXH_BIAS_2?!TXH_CH_BIAS_2,Reg.TXH_BIAS_2?!RSV_TXH_BIAS_2)!=0"
#End Region
#Region "READBACK GROUP:  REG_TXH_BIAS_3"
    Public Property REG_TXH_BIAS_3_READ_COMP_MASK() As UInt32 = &HFFFF 'REG_READBACK_MASK="count(Reg.TXH_BIAS_3?!TXH_GAIN_MODE_3,Reg.TXH_BIAS_3?!TXH_CH_BIAS_3,Reg.TXH_BIAS_3?!RSV_TXH_BIAS_3)!=0"
#End Region
#Region "READBACK GROUP:  REG_TXH_BIAS_4"
    Public Property REG_TXH_BIAS_4_READ_COMP_MASK() As UInt32 = &HFFFF 'REG_READBACK_MASK="count(Reg.TXH_BIAS_4?!TXH_GAIN_MODE_4,Reg.TXH_BIAS_4?!TXH_CH_BIAS_4,Reg.TXH_BIAS_4?!RSV_TXH_BIAS_4)!=0"
#End Region
#Region "READBACK GROUP:  REG_TXH_DRV"
    Public Property REG_TXH_DRV_READ_COMP_MASK() As UInt32 = &HFFFF 'REG_READBACK_MASK="count(Reg.TXH_DRV?!TXH_DA_BIAS,Reg.TXH_DRV?!TXH_DA_CASCBIAS,Reg.TXH_DRV?!TXH_DA_PT,Reg.TXH_DRV?!TXH_DA_INTERCTUNE,Reg.TXH_DRV?!TXH_DA_INPUTRTUNE,Reg.TXH_DRV?!TXH_DA_INPUTCTUNE,Reg.TXH_DRV?!RSV_TXH_DRV)!=0"
#End Region
#Region "READBACK GROUP:  REG_TXH_PA"
    Public Property REG_TXH_PA_READ_COMP_MASK() As UInt32 = &HFFFF 'REG_READBACK_MASK="count(Reg.TXH_PA?!TXH_PA_BIAS,Reg.TXH_PA?!TXH_PA_CASCBIAS,Reg.TXH_PA?!TXH_PA_BG,Reg.TXH_PA?!TXH_PA_CASCCAP,Reg.TXH_PA?!TXH_PA_BIASR,Reg.TXH_PA?!TXH_PA_FB,Reg.TXH_PA?!RSV_TXH_PA)!=0"
#End Region
#Region "READBACK GROUP:  REG_TXH_PS_VGA"
    Public Property REG_TXH_PS_VGA_READ_COMP_MASK() As UInt32 = &HFFFF 'REG_READBACK_MASK="count(Reg.TXH_PS_VGA?!TXH_VGA1_BIAS,Reg.TXH_PS_VGA?!TXH_VGA1_PT,Reg.TXH_PS_VGA?!TXH_VGA2_BIAS,Reg.TXH_PS_VGA?!TXH_VGA2_PT,Reg.TXH_PS_VGA?!TXH_PS_BIAS,Reg.TXH_PS_VGA?!TXH_PS_PT,Reg.TXH_PS_VGA?!TXH_PS_CORR,Reg.TXH_PS_VGA?!TXH_PHASE_CORR,Reg.TXH_PS_VGA?!TXH_GAIN_CORR)!=0"
#End Region
#Region "READBACK GROUP:  REG_TXH_SET_1"
    Public Property REG_TXH_SET_1_READ_COMP_MASK() As UInt32 = &HFFFF 'REG_READBACK_MASK="count(Reg.TXH_SET_1?!TXH_VGA_LUT_VALUE_1,Reg.TXH_SET_1?!TXH_GAIN_CTRL_1,Reg.TXH_SET_1?!TXH_PHASE_CTRL_1)!=0"
#End Region
#Region "READBACK GROUP:  REG_TXH_SET_2"
    Public Property REG_TXH_SET_2_READ_COMP_MASK() As UInt32 = &HFFFF 'REG_READBACK_MASK="count(Reg.TXH_SET_2?!TXH_VGA_LUT_VALUE_2,Reg.TXH_SET_2?!TXH_GAIN_CTRL_2,Reg.TXH_SET_2?!TXH_PHASE_CTRL_2)!=0"
#End Region
#Region "READBACK GROUP:  REG_TXH_SET_3"
    Public Property REG_TXH_SET_3_READ_COMP_MASK() As UInt32 = &HFFFF 'REG_READBACK_MASK="count(Reg.TXH_SET_3?!TXH_VGA_LUT_VALUE_3,Reg.TXH_SET_3?!TXH_GAIN_CTRL_3,Reg.TXH_SET_3?!TXH_PHASE_CTRL_3)!=0"
#End Region
#Region "READBACK GROUP:  REG_TXH_SET_4"
    Public Property REG_TXH_SET_4_READ_COMP_MASK() As UInt32 = &HFFFF 'REG_READBACK_MASK="count(Reg.TXH_SET_4?!TXH_VGA_LUT_VALUE_4,Reg.TXH_SET_4?!TXH_GAIN_CTRL_4,Reg.TXH_SET_4?!TXH_PHASE_CTRL_4)!=0"
#End Region
#Region "READBACK GROUP:  REG_TXH_SPARE1"
    Public Property REG_TXH_SPARE1_READ_COMP_MASK() As UInt32 = &HFFFF 'REG_READBACK_MASK="count(Reg.TXH_SPARE1?!RSV_TXH_SPARE1)!=0"
#End Region
#Region "READBACK GROUP:  REG_TXH_SPARE2"
    Public Property REG_TXH_SPARE2_READ_COMP_MASK() As UInt32 = &HFFFF 'REG_READBACK_MASK="count(Reg.TXH_SPARE2?!RSV_TXH_SPARE2)!=0"
#End Region
#Region "READBACK GROUP:  REG_TXV_BIAS_1"
    Public Property REG_TXV_BIAS_1_READ_COMP_MASK() As UInt32 = &HFFFF 'REG_READBACK_MASK="count(Reg.TXV_BIAS_1?!TXV_GAIN_MODE_1,Reg.TXV_BIAS_1?!TXV_CH_BIAS_1,Reg.TXV_BIAS_1?!RSV_TXV_BIAS_1)!=0"
#End Region
#Region "READBACK GROUP:  REG_TXV_BIAS_2"
    Public Property REG_TXV_BIAS_2_READ_COMP_MASK() As UInt32 = &HFFFF 'REG_READBACK_MASK="count(Reg.TXV_BIAS_2?!TXV_GAIN_MODE_2,Reg.TXV_BIAS_2?!TXV_CH_BIAS_2,Reg.TXV_BIAS_2?!RSV_TXV_BIAS_2)!=0"
#End Region
#Region "READBACK GROUP:  REG_TXV_BIAS_3"
    Public Property REG_TXV_BIAS_3_READ_COMP_MASK() As UInt32 = &HFFFF 'REG_READBACK_MASK="count(Reg.TXV_BIAS_3?!TXV_GAIN_MODE_3,Reg.TXV_BIAS_3?!TXV_CH_BIAS_3,Reg.TXV_BIAS_3?!RSV_TXV_BIAS_3)!=0"
#End Region
#Region "READBACK GROUP:  REG_TXV_BIAS_4"
    Public Property REG_TXV_BIAS_4_READ_COMP_MASK() As UInt32 = &HFFFF 'REG_READBACK_MASK="count(Reg.TXV_BIAS_4?!TXV_GAIN_MODE_4,Reg.TXV_BIAS_4?!TXV_CH_BIAS_4,Reg.TXV_BIAS_4?!RSV_TXV_BIAS_4)!=0"
#End Region
#Region "READBACK GROUP:  REG_TXV_DRV"
    Public Property REG_TXV_DRV_READ_COMP_MASK() As UInt32 = &HFFFF 'REG_READBACK_MASK="count(Reg.TXV_DRV?!TXV_DA_BIAS,Reg.TXV_DRV?!TXV_DA_CASCBIAS,Reg.TXV_DRV?!TXV_DA_PT,Reg.TXV_DRV?!TXV_DA_INTERCTUNE,Reg.TXV_DRV?!TXV_DA_INPUTRTUNE,Reg.TXV_DRV?!TXV_DA_INPUTCTUNE,Reg.TXV_DRV?!RSV_TXV_DRV)!=0"
#End Region
#Region "READBACK GROUP:  REG_TXV_PA"
    Public Property REG_TXV_PA_READ_COMP_MASK() As UInt32 = &HFFFF 'REG_READBACK_MASK="count(Reg.TXV_PA?!TXV_PA_BIAS,Reg.TXV_PA?!TXV_PA_CASCBIAS,Reg.TXV_PA?!TXV_PA_BG,Reg.TXV_PA?!TXV_PA_CASCCAP,Reg.TXV_PA?!TXV_PA_BIASR,Reg.TXV_PA?!TXV_PA_FB,Reg.TXV_PA?!RSV_TXV_PA)!=0"
#End Region
#Region "READBACK GROUP:  REG_TXV_PS_VGA"
    Public Property REG_TXV_PS_VGA_READ_COMP_MASK() As UInt32 = &HFFFF 'REG_READBACK_MASK="count(Reg.TXV_PS_VGA?!TXV_VGA1_BIAS,Reg.TXV_PS_VGA?!TXV_VGA1_PT,Reg.TXV_PS_VGA?!TXV_VGA2_BIAS,Reg.TXV_PS_VGA?!TXV_VGA2_PT,Reg.TXV_PS_VGA?!TXV_PS_BIAS,Reg.TXV_PS_VGA?!TXV_PS_PT,Reg.TXV_PS_VGA?!TXV_PS_CORR,Reg.TXV_PS_VGA?!TXV_PHASE_CORR,Reg.TXV_PS_VGA?!TXV_GAIN_CORR)!=0"
#End Region
#Region "READBACK GROUP:  REG_TXV_SET_1"
    Public Property REG_TXV_SET_1_READ_COMP_MASK() As UInt32 = &HFFFF 'REG_READBACK_MASK="count(Reg.TXV_SET_1?!TXV_VGA_LUT_VALUE_1,Reg.TXV_SET_1?!TXV_GAIN_CTRL_1,Reg.TXV_SET_1?!TXV_PHASE_CTRL_1)!=0"
#End Region
#Region "READBACK GROUP:  REG_TXV_SET_2"
    Public Property REG_TXV_SET_2_READ_COMP_MASK() As UInt32 = &HFFFF 'REG_READBACK_MASK="count(Reg.TXV_SET_2?!TXV_VGA_LUT_VALUE_2,Reg.TXV_SET_2?!TXV_GAIN_CTRL_2,Reg.TXV_SET_2?!TXV_PHASE_CTRL_2)!=0"
#End Region
#Region "READBACK GROUP:  REG_TXV_SET_3"
    Public Property REG_TXV_SET_3_READ_COMP_MASK() As UInt32 = &HFFFF 'REG_READBACK_MASK="count(Reg.TXV_SET_3?!TXV_VGA_LUT_VALUE_3,Reg.TXV_SET_3?!TXV_GAIN_CTRL_3,Reg.TXV_SET_3?!TXV_PHASE_CTRL_3)!=0"
#End Region
#Region "READBACK GROUP:  REG_TXV_SET_4"
    Public Property REG_TXV_SET_4_READ_COMP_MASK() As UInt32 = &HFFFF 'REG_READBACK_MASK="count(Reg.TXV_SET_4?!TXV_VGA_LUT_VALUE_4,Reg.TXV_SET_4?!TXV_GAIN_CTRL_4,Reg.TXV_SET_4?!TXV_PHASE_CTRL_4)!=0"
#End Region
#Region "READBACK GROUP:  REG_TXV_SPARE1"
    Public Property REG_TXV_SPARE1_READ_COMP_MASK() As UInt32 = &HFFFF 'REG_READBACK_MASK="count(Reg.TXV_SPARE1?!RSV_TXV_SPARE1)!=0"
#End Region
#Region "READBACK GROUP:  REG_TXV_SPARE2"
    Public Property REG_TXV_SPARE2_READ_COMP_MASK() As UInt32 = &HFFFF 'REG_READBACK_MASK="count(Reg.TXV_SPARE2?!RSV_TXV_SPARE2)!=0"
#End Region
#Region "READBACK GROUP:  REG_VLUT"
    Public Property REG_VLUT_READ_COMP_MASK() As UInt32 = &HFFFF 'REG_READBACK_MASK="count(Reg.VLUT?!V1_EN,Reg.VLUT?!V2_EN,Reg.VLUT?!V3_EN,Reg.VLUT?!V4_EN,Reg.VLUT?!RSV_VLUT,Reg.VLUT?!VLUT_PTR,Reg.VLUT?!VLUT_TRN)!=0"
#End Region

#End Region

#End Region

    ''' <summary>
    ''' The constructor picks the default part and SPI rates, zeroes every register field, fills the
    ''' register and field name lists, and then builds the types, gain LUTs, device structures and
    ''' both I/O channels. It applies SetDefaultValue at the end.
    ''' </summary>
    Public Sub New()
        ' The default part is F5268_2P5. Only pvt_device is set here; meType keeps its Nothing.
        pvt_device = Global.F5xx8_DLL.F5xx8_DLL.DEVICE.F5268_2P5
        ' The read, write and clock rates all start at 1.0 MHz.
        pvt_ReadFrequencyMHz = 1.0
        pvt_WriteFrequencyMHz = 1.0
        pvt_ClockFrequencyMHz = 1.0
        rxQueueLength = 3UI
        ' Every register field starts at zero here, including the reserved RSV_ fields and the
        ' read results such as the CHIP_ID parts, CRC_RESULT and the ADC data. Nothing has been
        ' read from the chip at this point, because the I/O interface is only set up further down.
        pvt_IO_TEST = 0
        pvt_RSV_CTRL_CFG = 0
        pvt_SCAN_MODE = 0
        pvt_RESET = 0
        pvt_SHIFTREG_ADDR_EN = 0
        pvt_SHIFTREG_ADDR_PROG = 0
        pvt_SA_IDX = 0
        pvt_STROBE_PROG = 0
        pvt_H_TRN = 0
        pvt_V_TRN = 0
        pvt_H_EN = 0
        pvt_V_EN = 0
        pvt_RSV_VLUT = 0
        pvt_VLUT_TRN = 0
        pvt_VLUT_PTR = 0
        pvt_V4_EN = 0
        pvt_V3_EN = 0
        pvt_V2_EN = 0
        pvt_V1_EN = 0
        pvt_RSV_HLUT = 0
        pvt_HLUT_TRN = 0
        pvt_HLUT_PTR = 0
        pvt_H4_EN = 0
        pvt_H3_EN = 0
        pvt_H2_EN = 0
        pvt_H1_EN = 0
        pvt_SCTAT_CTRL = 0
        pvt_SCTAT_TRIM = 0
        pvt_SCTAT_EN = 0
        pvt_PTAT2_SLOPE = 0
        pvt_PTADJ = 0
        pvt_VBG_SEL = 0
        pvt_MBIAS_EN = 0
        pvt_RSV_SENS_EN = 0
        pvt_TSENS_SEL = 0
        pvt_TSENS_EN = 0
        pvt_HTX4_PDET_EN = 0
        pvt_HTX3_PDET_EN = 0
        pvt_HTX2_PDET_EN = 0
        pvt_HTX1_PDET_EN = 0
        pvt_VTX4_PDET_EN = 0
        pvt_VTX3_PDET_EN = 0
        pvt_VTX2_PDET_EN = 0
        pvt_VTX1_PDET_EN = 0
        pvt_RSV_SENS_CTRL = 0
        pvt_PD_BIAS_BUF_PROF = 0
        pvt_PD_BIAS_BUF_CTRL = 0
        pvt_PD_BIAS_PROF = 0
        pvt_PD_BIAS_CTRL = 0
        pvt_PD_BIAS_EN = 0
        pvt_TSENS_CHOPPER_EN = 0
        pvt_ID_CLASS = 0
        pvt_ID_FREQ = 0
        pvt_BASE_REV = 0
        pvt_METAL_REV = 0
        pvt_VARIANTS = 0
        pvt_RSV_BIST = 0
        pvt_SRAM_DONE = 0
        pvt_SRAM_ERR = 0
        pvt_SRAM_SEL = 0
        pvt_SRAM_CRC = 0
        pvt_SRAM_BIST = 0
        pvt_SRAM_INIT = 0
        pvt_CRC_RESULT = 0
        pvt_EXT_7 = 0
        pvt_EXT_6 = 0
        pvt_EXT_5 = 0
        pvt_EXT_4 = 0
        pvt_EXT_3 = 0
        pvt_EXT_2 = 0
        pvt_EXT_1 = 0
        pvt_TSENSE_H4 = 0
        pvt_TSENSE_H3 = 0
        pvt_TSENSE_H2 = 0
        pvt_TSENSE_H1 = 0
        pvt_TSENSE_V4 = 0
        pvt_TSENSE_V3 = 0
        pvt_TSENSE_V2 = 0
        pvt_TSENSE_V1 = 0
        pvt_TSENSE_CORE = 0
        pvt_PDREF_H4 = 0
        pvt_PDREF_H3 = 0
        pvt_PDREF_H2 = 0
        pvt_PDREF_H1 = 0
        pvt_PDREF_V4 = 0
        pvt_PDREF_V3 = 0
        pvt_PDREF_V2 = 0
        pvt_PDREF_V1 = 0
        pvt_PD_H4 = 0
        pvt_PD_H3 = 0
        pvt_PD_H2 = 0
        pvt_PD_H1 = 0
        pvt_PD_V4 = 0
        pvt_PD_V3 = 0
        pvt_PD_V2 = 0
        pvt_PD_V1 = 0
        pvt_RSV_ADC_CTRL = 0
        pvt_IDC_TEST = 0
        pvt_PD_DIFF_MODE = 0
        pvt_OSC_FREQ = 0
        pvt_OSC_EN = 0
        pvt_AOUT_SEL = 0
        pvt_AOUT_EN = 0
        pvt_LSB_SEL = 0
        pvt_CHOPPER_EN = 0
        pvt_ADC_I_X2 = 0
        pvt_ADC_START = 0
        pvt_RSV_ADC_CLK_CTRL = 0
        pvt_ADC_AVG = 0
        pvt_BASE_CLK_CTRL = 0
        pvt_ADC_CLK_HIGH = 0
        pvt_ADC_CLK_LOW = 0
        pvt_RSV_OPT_CTRL = 0
        pvt_OTP_WR_BIT = 0
        pvt_OTP_RW_ADDRESS = 0
        pvt_OTP_PROG = 0
        pvt_OTP_POR = 0
        pvt_OTP_CUR = 0
        pvt_OTP_READ = 0
        pvt_OTP_EN = 0
        pvt_RSV_PCM_CTRL = 0
        pvt_PCM_CLK_DIV = 0
        pvt_PCM_CH_SEL = 0
        pvt_PCM_START = 0
        pvt_RSV_SPARE1 = 0
        pvt_RSV_SPARE2 = 0
        pvt_RSV_PCM_DATA_1 = 0
        pvt_DATA_CH1 = 0
        pvt_RSV_PCM_DATA_2 = 0
        pvt_DATA_CH2 = 0
        pvt_RSV_PCM_DATA_3 = 0
        pvt_DATA_CH3 = 0
        pvt_DATA_OTP_REG1 = 0
        pvt_DATA_OTP_REG0 = 0
        pvt_DATA_OTP_REG3 = 0
        pvt_DATA_OTP_REG2 = 0
        pvt_DATA_OTP_REG5 = 0
        pvt_DATA_OTP_REG4 = 0
        pvt_DATA_OTP_REG7 = 0
        pvt_DATA_OTP_REG6 = 0
        pvt_DATA_OTP_REG9 = 0
        pvt_DATA_OTP_REG8 = 0
        pvt_DATA_OTP_REG11 = 0
        pvt_DATA_OTP_REG10 = 0
        pvt_DATA_OTP_REG13 = 0
        pvt_DATA_OTP_REG12 = 0
        pvt_DATA_OTP_REG15 = 0
        pvt_DATA_OTP_REG14 = 0
        pvt_RSV_ENV_15_13 = 0
        pvt_TXV_PA_EN = 0
        pvt_TXV_DA_EN = 0
        pvt_TXV_PS_EN = 0
        pvt_TXV_VGA2_EN = 0
        pvt_TXV_VGA1_EN = 0
        pvt_RSV_ENV_7_4 = 0
        pvt_RXV_LNA1_EN = 0
        pvt_RXV_LNA2_EN = 0
        pvt_RXV_PS_EN = 0
        pvt_RXV_VGA_EN = 0
        pvt_RSV_RXV_LNA = 0
        pvt_RXV_LNA2_PT = 0
        pvt_RXV_LNA2_BIAS = 0
        pvt_RXV_LNA1_PT = 0
        pvt_RXV_LNA1_BIAS = 0
        pvt_RXV_LINMODE = 0
        pvt_RXV_LINMODE_EXTPINEN = 0
        pvt_RSV_RXV_PS_VGA = 0
        pvt_RXV_VGA_PT = 0
        pvt_RXV_VGA_BIAS = 0
        pvt_RSV_RXV_6_5 = 0
        pvt_RXV_PHASE_CORR = 0
        pvt_RXV_GAIN_CORR = 0
        pvt_RXV_PS_CORR = 0
        pvt_RXV_PS_PT = 0
        pvt_RXV_PS_BIAS = 0
        pvt_RSV_RXV_SPARE1 = 0
        pvt_RSV_RXV_SPARE2 = 0
        pvt_RSV_TXV_PA = 0
        pvt_TXV_PA_FB = 0
        pvt_TXV_PA_BIASR = 0
        pvt_TXV_PA_CASCCAP = 0
        pvt_TXV_PA_BG = 0
        pvt_TXV_PA_CASCBIAS = 0
        pvt_TXV_PA_BIAS = 0
        pvt_RSV_TXV_DRV = 0
        pvt_TXV_DA_INPUTRTUNE = 0
        pvt_TXV_DA_INTERCTUNE = 0
        pvt_TXV_DA_INPUTCTUNE = 0
        pvt_TXV_DA_PT = 0
        pvt_TXV_DA_CASCBIAS = 0
        pvt_TXV_DA_BIAS = 0
        pvt_RSV_TXV_PS_VGA = 0
        pvt_TXV_GAIN_CORR = 0
        pvt_TXV_PHASE_CORR = 0
        pvt_TXV_PS_CORR = 0
        pvt_TXV_PS_PT = 0
        pvt_TXV_PS_BIAS = 0
        pvt_TXV_VGA2_PT = 0
        pvt_TXV_VGA2_BIAS = 0
        pvt_TXV_VGA1_PT = 0
        pvt_TXV_VGA1_BIAS = 0
        pvt_RSV_TXV_SPARE1 = 0
        pvt_RSV_TXV_SPARE2 = 0
        pvt_RSV_PDETV = 0
        pvt_PDETV_ATEST = 0
        pvt_PDETV_RANGE = 0
        pvt_PDETV_AMPEN = 0
        pvt_SW_BIAS_V = 0
        pvt_RSV_ENH_15_13 = 0
        pvt_TXH_PA_EN = 0
        pvt_TXH_DA_EN = 0
        pvt_TXH_PS_EN = 0
        pvt_TXH_VGA2_EN = 0
        pvt_TXH_VGA1_EN = 0
        pvt_RSV_ENH_7_4 = 0
        pvt_RXH_LNA1_EN = 0
        pvt_RXH_LNA2_EN = 0
        pvt_RXH_PS_EN = 0
        pvt_RXH_VGA_EN = 0
        pvt_RSV_RXH_LNA = 0
        pvt_RXH_LNA2_PT = 0
        pvt_RXH_LNA2_BIAS = 0
        pvt_RXH_LNA1_PT = 0
        pvt_RXH_LNA1_BIAS = 0
        pvt_RXH_LINMODE = 0
        pvt_RXH_LINMODE_EXTPINEN = 0
        pvt_RSV_RXH_PS_VGA = 0
        pvt_RXH_VGA_PT = 0
        pvt_RXH_VGA_BIAS = 0
        pvt_RSV_RXH_6_5 = 0
        pvt_RXH_GAIN_CORR = 0
        pvt_RXH_PHASE_CORR = 0
        pvt_RXH_PS_CORR = 0
        pvt_RXH_PS_PT = 0
        pvt_RXH_PS_BIAS = 0
        pvt_RSV_RXH_SPARE1 = 0
        pvt_RSV_RXH_SPARE2 = 0
        pvt_RSV_TXH_PA = 0
        pvt_TXH_PA_FB = 0
        pvt_TXH_PA_BIASR = 0
        pvt_TXH_PA_CASCCAP = 0
        pvt_TXH_PA_BG = 0
        pvt_TXH_PA_CASCBIAS = 0
        pvt_TXH_PA_BIAS = 0
        pvt_RSV_TXH_DRV = 0
        pvt_TXH_DA_INPUTRTUNE = 0
        pvt_TXH_DA_INTERCTUNE = 0
        pvt_TXH_DA_INPUTCTUNE = 0
        pvt_TXH_DA_PT = 0
        pvt_TXH_DA_CASCBIAS = 0
        pvt_TXH_DA_BIAS = 0
        pvt_RSV_TXH_PS_VGA = 0
        pvt_TXH_GAIN_CORR = 0
        pvt_TXH_PHASE_CORR = 0
        pvt_TXH_PS_CORR = 0
        pvt_TXH_PS_PT = 0
        pvt_TXH_PS_BIAS = 0
        pvt_TXH_VGA2_PT = 0
        pvt_TXH_VGA2_BIAS = 0
        pvt_TXH_VGA1_PT = 0
        pvt_TXH_VGA1_BIAS = 0
        pvt_RSV_TXH_SPARE1 = 0
        pvt_RSV_TXH_SPARE2 = 0
        pvt_RSV_PDETH = 0
        pvt_PDETH_ATEST = 0
        pvt_PDETH_RANGE = 0
        pvt_PDETH_AMPEN = 0
        pvt_SW_BIAS_H = 0
        pvt_RXV_PHASE_CTRL_1 = 0
        pvt_RXV_GAIN_CTRL_1 = 0
        pvt_RXV_VGA_LUT_VALUE_1 = 0
        pvt_RXV_PHASE_CTRL_2 = 0
        pvt_RXV_GAIN_CTRL_2 = 0
        pvt_RXV_VGA_LUT_VALUE_2 = 0
        pvt_RXV_PHASE_CTRL_3 = 0
        pvt_RXV_GAIN_CTRL_3 = 0
        pvt_RXV_VGA_LUT_VALUE_3 = 0
        pvt_RXV_PHASE_CTRL_4 = 0
        pvt_RXV_GAIN_CTRL_4 = 0
        pvt_RXV_VGA_LUT_VALUE_4 = 0
        pvt_TXV_PHASE_CTRL_1 = 0
        pvt_TXV_GAIN_CTRL_1 = 0
        pvt_TXV_VGA_LUT_VALUE_1 = 0
        pvt_TXV_PHASE_CTRL_2 = 0
        pvt_TXV_GAIN_CTRL_2 = 0
        pvt_TXV_VGA_LUT_VALUE_2 = 0
        pvt_TXV_PHASE_CTRL_3 = 0
        pvt_TXV_GAIN_CTRL_3 = 0
        pvt_TXV_VGA_LUT_VALUE_3 = 0
        pvt_TXV_PHASE_CTRL_4 = 0
        pvt_TXV_GAIN_CTRL_4 = 0
        pvt_TXV_VGA_LUT_VALUE_4 = 0
        pvt_RSV_RXV_BIAS_1 = 0
        pvt_RXV_GAIN_MODE_1 = 0
        pvt_RXV_CH_BIAS_1 = 0
        pvt_RSV_RXV_BIAS_2 = 0
        pvt_RXV_GAIN_MODE_2 = 0
        pvt_RXV_CH_BIAS_2 = 0
        pvt_RSV_RXV_BIAS_3 = 0
        pvt_RXV_GAIN_MODE_3 = 0
        pvt_RXV_CH_BIAS_3 = 0
        pvt_RSV_RXV_BIAS_4 = 0
        pvt_RXV_GAIN_MODE_4 = 0
        pvt_RXV_CH_BIAS_4 = 0
        pvt_RSV_TXV_BIAS_1 = 0
        pvt_TXV_GAIN_MODE_1 = 0
        pvt_TXV_CH_BIAS_1 = 0
        pvt_RSV_TXV_BIAS_2 = 0
        pvt_TXV_GAIN_MODE_2 = 0
        pvt_TXV_CH_BIAS_2 = 0
        pvt_RSV_TXV_BIAS_3 = 0
        pvt_TXV_GAIN_MODE_3 = 0
        pvt_TXV_CH_BIAS_3 = 0
        pvt_RSV_TXV_BIAS_4 = 0
        pvt_TXV_GAIN_MODE_4 = 0
        pvt_TXV_CH_BIAS_4 = 0
        pvt_RXH_PHASE_CTRL_1 = 0
        pvt_RXH_GAIN_CTRL_1 = 0
        pvt_RXH_VGA_LUT_VALUE_1 = 0
        pvt_RXH_PHASE_CTRL_2 = 0
        pvt_RXH_GAIN_CTRL_2 = 0
        pvt_RXH_VGA_LUT_VALUE_2 = 0
        pvt_RXH_PHASE_CTRL_3 = 0
        pvt_RXH_GAIN_CTRL_3 = 0
        pvt_RXH_VGA_LUT_VALUE_3 = 0
        pvt_RXH_PHASE_CTRL_4 = 0
        pvt_RXH_GAIN_CTRL_4 = 0
        pvt_RXH_VGA_LUT_VALUE_4 = 0
        pvt_TXH_PHASE_CTRL_1 = 0
        pvt_TXH_GAIN_CTRL_1 = 0
        pvt_TXH_VGA_LUT_VALUE_1 = 0
        pvt_TXH_PHASE_CTRL_2 = 0
        pvt_TXH_GAIN_CTRL_2 = 0
        pvt_TXH_VGA_LUT_VALUE_2 = 0
        pvt_TXH_PHASE_CTRL_3 = 0
        pvt_TXH_GAIN_CTRL_3 = 0
        pvt_TXH_VGA_LUT_VALUE_3 = 0
        pvt_TXH_PHASE_CTRL_4 = 0
        pvt_TXH_GAIN_CTRL_4 = 0
        pvt_TXH_VGA_LUT_VALUE_4 = 0
        pvt_RSV_RXH_BIAS_1 = 0
        pvt_RXH_GAIN_MODE_1 = 0
        pvt_RXH_CH_BIAS_1 = 0
        pvt_RSV_RXH_BIAS_2 = 0
        pvt_RXH_GAIN_MODE_2 = 0
        pvt_RXH_CH_BIAS_2 = 0
        pvt_RSV_RXH_BIAS_3 = 0
        pvt_RXH_GAIN_MODE_3 = 0
        pvt_RXH_CH_BIAS_3 = 0
        pvt_RSV_RXH_BIAS_4 = 0
        pvt_RXH_GAIN_MODE_4 = 0
        pvt_RXH_CH_BIAS_4 = 0
        pvt_RSV_TXH_BIAS_1 = 0
        pvt_TXH_GAIN_MODE_1 = 0
        pvt_TXH_CH_BIAS_1 = 0
        pvt_RSV_TXH_BIAS_2 = 0
        pvt_TXH_GAIN_MODE_2 = 0
        pvt_TXH_CH_BIAS_2 = 0
        pvt_RSV_TXH_BIAS_3 = 0
        pvt_TXH_GAIN_MODE_3 = 0
        pvt_TXH_CH_BIAS_3 = 0
        pvt_RSV_TXH_BIAS_4 = 0
        pvt_TXH_GAIN_MODE_4 = 0
        pvt_TXH_CH_BIAS_4 = 0
        pvt_RSV_DATA_ADC_1 = 0
        pvt_ADC_DONE_1 = 0
        pvt_ADC_VALUE_1 = 0
        pvt_RSV_DATA_ADC_2 = 0
        pvt_ADC_DONE_2 = 0
        pvt_ADC_VALUE_2 = 0
        pvt_RSV_DATA_ADC_3 = 0
        pvt_ADC_DONE_3 = 0
        pvt_ADC_VALUE_3 = 0
        pvt_RSV_DATA_ADC_4 = 0
        pvt_ADC_DONE_4 = 0
        pvt_ADC_VALUE_4 = 0
        pvt_RSV_DATA_ADC_5 = 0
        pvt_ADC_DONE_5 = 0
        pvt_ADC_VALUE_5 = 0
        pvt_RSV_DATA_ADC_6 = 0
        pvt_ADC_DONE_6 = 0
        pvt_ADC_VALUE_6 = 0
        pvt_RSV_DATA_ADC_7 = 0
        pvt_ADC_DONE_7 = 0
        pvt_ADC_VALUE_7 = 0
        pvt_RSV_DATA_ADC_8 = 0
        pvt_ADC_DONE_8 = 0
        pvt_ADC_VALUE_8 = 0
        pvt_RSV_DATA_ADC_9 = 0
        pvt_ADC_DONE_9 = 0
        pvt_ADC_VALUE_9 = 0
        pvt_RSV_DATA_ADC_10 = 0
        pvt_ADC_DONE_10 = 0
        pvt_ADC_VALUE_10 = 0
        pvt_RSV_DATA_ADC_11 = 0
        pvt_ADC_DONE_11 = 0
        pvt_ADC_VALUE_11 = 0
        pvt_RSV_DATA_ADC_12 = 0
        pvt_ADC_DONE_12 = 0
        pvt_ADC_VALUE_12 = 0
        pvt_RSV_DATA_ADC_13 = 0
        pvt_ADC_DONE_13 = 0
        pvt_ADC_VALUE_13 = 0
        pvt_RSV_DATA_ADC_14 = 0
        pvt_ADC_DONE_14 = 0
        pvt_ADC_VALUE_14 = 0
        pvt_RSV_DATA_ADC_15 = 0
        pvt_ADC_DONE_15 = 0
        pvt_ADC_VALUE_15 = 0
        pvt_RSV_DATA_ADC_16 = 0
        pvt_ADC_DONE_16 = 0
        pvt_ADC_VALUE_16 = 0
        pvt_RSV_DATA_ADC_17 = 0
        pvt_ADC_DONE_17 = 0
        pvt_ADC_VALUE_17 = 0
        pvt_RSV_DATA_ADC_18 = 0
        pvt_ADC_DONE_18 = 0
        pvt_ADC_VALUE_18 = 0
        pvt_RSV_DATA_ADC_19 = 0
        pvt_ADC_DONE_19 = 0
        pvt_ADC_VALUE_19 = 0
        pvt_RSV_DATA_ADC_20 = 0
        pvt_ADC_DONE_20 = 0
        pvt_ADC_VALUE_20 = 0
        pvt_RSV_DATA_ADC_21 = 0
        pvt_ADC_DONE_21 = 0
        pvt_ADC_VALUE_21 = 0
        pvt_RSV_DATA_ADC_22 = 0
        pvt_ADC_DONE_22 = 0
        pvt_ADC_VALUE_22 = 0
        pvt_RSV_DATA_ADC_23 = 0
        pvt_ADC_DONE_23 = 0
        pvt_ADC_VALUE_23 = 0
        pvt_RSV_DATA_ADC_24 = 0
        pvt_ADC_DONE_24 = 0
        pvt_ADC_VALUE_24 = 0
        pvt_RSV_DATA_ADC_25 = 0
        pvt_ADC_DONE_25 = 0
        pvt_ADC_VALUE_25 = 0
        pvt_RSV_DATA_ADC_26 = 0
        pvt_ADC_DONE_26 = 0
        pvt_ADC_VALUE_26 = 0
        pvt_RSV_DATA_ADC_27 = 0
        pvt_ADC_DONE_27 = 0
        pvt_ADC_VALUE_27 = 0
        pvt_RSV_DATA_ADC_28 = 0
        pvt_ADC_DONE_28 = 0
        pvt_ADC_VALUE_28 = 0
        pvt_RSV_DATA_ADC_29 = 0
        pvt_ADC_DONE_29 = 0
        pvt_ADC_VALUE_29 = 0
        pvt_RSV_DATA_ADC_30 = 0
        pvt_ADC_DONE_30 = 0
        pvt_ADC_VALUE_30 = 0
        pvt_RSV_DATA_ADC_31 = 0
        pvt_ADC_DONE_31 = 0
        pvt_ADC_VALUE_31 = 0
        pvt_RSV_DATA_ADC_32 = 0
        pvt_ADC_DONE_32 = 0
        pvt_ADC_VALUE_32 = 0
        ' The SPI delay is on by default at 20 ms. 20D is a Decimal literal, not a Double.
        EnableSpiDelay = True
        SpiDelayMs = 20D
        ' This list holds the names of all 114 address properties above, in the same order. The
        ' compiler does not check these strings, so renaming, adding or removing an address
        ' property needs the same change made here by hand.
        _RegPropertyNames = New List(Of String) From {
            "REG_ADC_CLK_CTRL_ADDR", "REG_ADC_CTRL_ADDR", "REG_ADC_SEL1_ADDR", "REG_ADC_SEL2_ADDR", "REG_BIST_ADDR", "REG_CHIP_ID_ADDR", "REG_CRC_RESULT_ADDR", "REG_CTRL_CFG_ADDR",
            "REG_DATA_ADC_1_ADDR", "REG_DATA_ADC_10_ADDR", "REG_DATA_ADC_11_ADDR", "REG_DATA_ADC_12_ADDR", "REG_DATA_ADC_13_ADDR", "REG_DATA_ADC_14_ADDR", "REG_DATA_ADC_15_ADDR", "REG_DATA_ADC_16_ADDR",
            "REG_DATA_ADC_17_ADDR", "REG_DATA_ADC_18_ADDR", "REG_DATA_ADC_19_ADDR", "REG_DATA_ADC_2_ADDR", "REG_DATA_ADC_20_ADDR", "REG_DATA_ADC_21_ADDR", "REG_DATA_ADC_22_ADDR", "REG_DATA_ADC_23_ADDR",
            "REG_DATA_ADC_24_ADDR", "REG_DATA_ADC_25_ADDR", "REG_DATA_ADC_26_ADDR", "REG_DATA_ADC_27_ADDR", "REG_DATA_ADC_28_ADDR", "REG_DATA_ADC_29_ADDR", "REG_DATA_ADC_3_ADDR", "REG_DATA_ADC_30_ADDR",
            "REG_DATA_ADC_31_ADDR", "REG_DATA_ADC_32_ADDR", "REG_DATA_ADC_4_ADDR", "REG_DATA_ADC_5_ADDR", "REG_DATA_ADC_6_ADDR", "REG_DATA_ADC_7_ADDR", "REG_DATA_ADC_8_ADDR", "REG_DATA_ADC_9_ADDR",
            "REG_DATA_OTP1_ADDR", "REG_DATA_OTP2_ADDR", "REG_DATA_OTP3_ADDR", "REG_DATA_OTP4_ADDR", "REG_DATA_OTP5_ADDR", "REG_DATA_OTP6_ADDR", "REG_DATA_OTP7_ADDR", "REG_DATA_OTP8_ADDR",
            "REG_DATA_PCM1_ADDR", "REG_DATA_PCM2_ADDR", "REG_DATA_PCM3_ADDR", "REG_ENH_ADDR", "REG_ENV_ADDR", "REG_HLUT_ADDR", "REG_MBIAS_ADDR", "REG_OTP_CTRL_ADDR", "REG_PCM_CTRL_ADDR",
            "REG_PDETH_ADDR", "REG_PDETV_ADDR", "REG_RXH_BIAS_1_ADDR", "REG_RXH_BIAS_2_ADDR", "REG_RXH_BIAS_3_ADDR", "REG_RXH_BIAS_4_ADDR", "REG_RXH_LNA_ADDR", "REG_RXH_PS_VGA_ADDR",
            "REG_RXH_SET_1_ADDR", "REG_RXH_SET_2_ADDR", "REG_RXH_SET_3_ADDR", "REG_RXH_SET_4_ADDR", "REG_RXH_SPARE1_ADDR", "REG_RXH_SPARE2_ADDR", "REG_RXV_BIAS_1_ADDR", "REG_RXV_BIAS_2_ADDR",
            "REG_RXV_BIAS_3_ADDR", "REG_RXV_BIAS_4_ADDR", "REG_RXV_LNA_ADDR", "REG_RXV_PS_VGA_ADDR", "REG_RXV_SET_1_ADDR", "REG_RXV_SET_2_ADDR", "REG_RXV_SET_3_ADDR", "REG_RXV_SET_4_ADDR",
            "REG_RXV_SPARE1_ADDR", "REG_RXV_SPARE2_ADDR", "REG_SENS_CTRL_ADDR", "REG_SENS_EN_ADDR", "REG_SPARE1_ADDR", "REG_SPARE2_ADDR", "REG_TXH_BIAS_1_ADDR", "REG_TXH_BIAS_2_ADDR",
            "REG_TXH_BIAS_3_ADDR", "REG_TXH_BIAS_4_ADDR", "REG_TXH_DRV_ADDR", "REG_TXH_PA_ADDR", "REG_TXH_PS_VGA_ADDR", "REG_TXH_SET_1_ADDR", "REG_TXH_SET_2_ADDR", "REG_TXH_SET_3_ADDR",
            "REG_TXH_SET_4_ADDR", "REG_TXH_SPARE1_ADDR", "REG_TXH_SPARE2_ADDR", "REG_TXV_BIAS_1_ADDR", "REG_TXV_BIAS_2_ADDR", "REG_TXV_BIAS_3_ADDR", "REG_TXV_BIAS_4_ADDR", "REG_TXV_DRV_ADDR",
            "REG_TXV_PA_ADDR", "REG_TXV_PS_VGA_ADDR", "REG_TXV_SET_1_ADDR", "REG_TXV_SET_2_ADDR", "REG_TXV_SET_3_ADDR", "REG_TXV_SET_4_ADDR", "REG_TXV_SPARE1_ADDR", "REG_TXV_SPARE2_ADDR",
            "REG_VLUT_ADDR"}
        ' Only some of the fields reset above are listed here. Reserved RSV_ fields are absent, as
        ' are IO_TEST, SCAN_MODE, RESET, the CHIP_ID parts, the SRAM and CRC fields, the OTP, PCM,
        ' ADC_VALUE and ADC_DONE fields, and the VGA_LUT_VALUE fields. LNA_SW_GPIO_STATE is
        ' included even though it is the Boolean declared at the top, not a register field. As
        ' with the register list, the compiler does not check these names.
        _FieldPropertyNames = New List(Of String) From {
            "SHIFTREG_ADDR_EN", "SHIFTREG_ADDR_PROG", "SA_IDX", "STROBE_PROG", "H_TRN", "V_TRN", "H_EN", "V_EN", "VLUT_TRN", "VLUT_PTR", "V4_EN", "V3_EN", "V2_EN", "V1_EN",
            "HLUT_TRN", "HLUT_PTR", "H4_EN", "H3_EN", "H2_EN", "H1_EN", "SCTAT_CTRL", "SCTAT_TRIM", "SCTAT_EN", "PTAT2_SLOPE", "PTADJ", "VBG_SEL", "MBIAS_EN", "TSENS_SEL", "TSENS_EN",
            "HTX4_PDET_EN", "HTX3_PDET_EN", "HTX2_PDET_EN", "HTX1_PDET_EN", "VTX4_PDET_EN", "VTX3_PDET_EN", "VTX2_PDET_EN", "VTX1_PDET_EN", "PD_BIAS_BUF_PROF", "PD_BIAS_BUF_CTRL",
            "PD_BIAS_PROF", "PD_BIAS_CTRL", "PD_BIAS_EN", "TSENS_CHOPPER_EN", "EXT_7", "EXT_6", "EXT_5", "EXT_4", "EXT_3", "EXT_2", "EXT_1", "TSENSE_H4", "TSENSE_H3", "TSENSE_H2",
            "TSENSE_H1", "TSENSE_V4", "TSENSE_V3", "TSENSE_V2", "TSENSE_V1", "TSENSE_CORE", "PDREF_H4", "PDREF_H3", "PDREF_H2", "PDREF_H1", "PDREF_V4", "PDREF_V3", "PDREF_V2", "PDREF_V1",
            "PD_H4", "PD_H3", "PD_H2", "PD_H1", "PD_V4", "PD_V3", "PD_V2", "PD_V1", "IDC_TEST", "PD_DIFF_MODE", "OSC_FREQ", "OSC_EN", "AOUT_SEL", "AOUT_EN", "LSB_SEL", "CHOPPER_EN",
            "ADC_I_X2", "ADC_START", "ADC_AVG", "BASE_CLK_CTRL", "ADC_CLK_HIGH", "ADC_CLK_LOW", "TXV_PA_EN", "TXV_DA_EN", "TXV_PS_EN", "TXV_VGA2_EN", "TXV_VGA1_EN", "RXV_LNA1_EN",
            "RXV_LNA2_EN", "RXV_PS_EN", "RXV_VGA_EN", "RXV_LNA2_PT", "RXV_LNA2_BIAS", "RXV_LNA1_PT", "RXV_LNA1_BIAS", "RXV_LINMODE", "RXV_LINMODE_EXTPINEN", "RXV_VGA_PT", "RXV_VGA_BIAS",
            "RXV_PHASE_CORR", "RXV_GAIN_CORR", "RXV_PS_CORR", "RXV_PS_PT", "RXV_PS_BIAS", "TXV_PA_FB", "TXV_PA_BIASR", "TXV_PA_CASCCAP", "TXV_PA_BG", "TXV_PA_CASCBIAS", "TXV_PA_BIAS",
            "TXV_DA_INPUTRTUNE", "TXV_DA_INTERCTUNE", "TXV_DA_INPUTCTUNE", "TXV_DA_PT", "TXV_DA_CASCBIAS", "TXV_DA_BIAS", "TXV_GAIN_CORR", "TXV_PHASE_CORR", "TXV_PS_CORR", "TXV_PS_PT",
            "TXV_PS_BIAS", "TXV_VGA2_PT", "TXV_VGA2_BIAS", "TXV_VGA1_PT", "TXV_VGA1_BIAS", "PDETV_ATEST", "PDETV_RANGE", "PDETV_AMPEN", "SW_BIAS_V", "TXH_PA_EN", "TXH_DA_EN", "TXH_PS_EN",
            "TXH_VGA2_EN", "TXH_VGA1_EN", "RXH_LNA1_EN", "RXH_LNA2_EN", "RXH_PS_EN", "RXH_VGA_EN", "RXH_LNA2_PT", "RXH_LNA2_BIAS", "RXH_LNA1_PT", "RXH_LNA1_BIAS", "RXH_LINMODE",
            "RXH_LINMODE_EXTPINEN", "RXH_VGA_PT", "RXH_VGA_BIAS", "RXH_GAIN_CORR", "RXH_PHASE_CORR", "RXH_PS_CORR", "RXH_PS_PT", "RXH_PS_BIAS", "TXH_PA_FB", "TXH_PA_BIASR",
            "TXH_PA_CASCCAP", "TXH_PA_BG", "TXH_PA_CASCBIAS", "TXH_PA_BIAS", "TXH_DA_INPUTRTUNE", "TXH_DA_INTERCTUNE", "TXH_DA_INPUTCTUNE", "TXH_DA_PT", "TXH_DA_CASCBIAS", "TXH_DA_BIAS",
            "TXH_GAIN_CORR", "TXH_PHASE_CORR", "TXH_PS_CORR", "TXH_PS_PT", "TXH_PS_BIAS", "TXH_VGA2_PT", "TXH_VGA2_BIAS", "TXH_VGA1_PT", "TXH_VGA1_BIAS", "PDETH_ATEST", "PDETH_RANGE",
            "PDETH_AMPEN", "SW_BIAS_H", "RXV_PHASE_CTRL_1", "RXV_GAIN_CTRL_1", "RXV_PHASE_CTRL_2", "RXV_GAIN_CTRL_2", "RXV_PHASE_CTRL_3", "RXV_GAIN_CTRL_3", "RXV_PHASE_CTRL_4",
            "RXV_GAIN_CTRL_4", "TXV_PHASE_CTRL_1", "TXV_GAIN_CTRL_1", "TXV_PHASE_CTRL_2", "TXV_GAIN_CTRL_2", "TXV_PHASE_CTRL_3", "TXV_GAIN_CTRL_3", "TXV_PHASE_CTRL_4", "TXV_GAIN_CTRL_4",
            "RXV_GAIN_MODE_1", "RXV_CH_BIAS_1", "RXV_GAIN_MODE_2", "RXV_CH_BIAS_2", "RXV_GAIN_MODE_3", "RXV_CH_BIAS_3", "RXV_GAIN_MODE_4", "RXV_CH_BIAS_4", "TXV_GAIN_MODE_1",
            "TXV_CH_BIAS_1", "TXV_GAIN_MODE_2", "TXV_CH_BIAS_2", "TXV_GAIN_MODE_3", "TXV_CH_BIAS_3", "TXV_GAIN_MODE_4", "TXV_CH_BIAS_4", "RXH_PHASE_CTRL_1", "RXH_GAIN_CTRL_1",
            "RXH_PHASE_CTRL_2", "RXH_GAIN_CTRL_2", "RXH_PHASE_CTRL_3", "RXH_GAIN_CTRL_3", "RXH_PHASE_CTRL_4", "RXH_GAIN_CTRL_4", "TXH_PHASE_CTRL_1", "TXH_GAIN_CTRL_1", "TXH_PHASE_CTRL_2",
            "TXH_GAIN_CTRL_2", "TXH_PHASE_CTRL_3", "TXH_GAIN_CTRL_3", "TXH_PHASE_CTRL_4", "TXH_GAIN_CTRL_4", "RXH_GAIN_MODE_1", "RXH_CH_BIAS_1", "RXH_GAIN_MODE_2", "RXH_CH_BIAS_2",
            "RXH_GAIN_MODE_3", "RXH_CH_BIAS_3", "RXH_GAIN_MODE_4", "RXH_CH_BIAS_4", "TXH_GAIN_MODE_1", "TXH_CH_BIAS_1", "TXH_GAIN_MODE_2", "TXH_CH_BIAS_2", "TXH_GAIN_MODE_3",
            "TXH_CH_BIAS_3", "TXH_GAIN_MODE_4", "TXH_CH_BIAS_4", "LNA_SW_GPIO_STATE"}

        ' Both name lists are complete before this call and before every setup call after it.
        DefineTypes()

        Dim channelI = New MilaTia.FTDI_BOARD_CONFIGURATION
        Dim channelII = New MilaTia.FTDI_BOARD_CONFIGURATION

        ' Both channels use the FT2232H model. The two configurations differ only in
        ' FT_DESCRIPTION.
        channelI.FT_MODEL = Global.F5xx8_DLL.FTD2XX.FTDI.FT_DEVICE.FT_DEVICE_2232H
        channelI.FT_DESCRIPTION = MilaTia.CALTERO.DUAL_RS232_HS_A
        ' Serial matching is off for both channels. To tie the driver to one board, set
        ' FT_SPECIFY_SERIAL_NUMBER and FT_DESIRED_SERIAL together on both channels.
        channelI.FT_SPECIFY_SERIAL_NUMBER = False
        channelI.FT_DESIRED_SERIAL = ""

        channelII.FT_MODEL = Global.F5xx8_DLL.FTD2XX.FTDI.FT_DEVICE.FT_DEVICE_2232H
        channelII.FT_DESCRIPTION = MilaTia.CALTERO.DUAL_RS232_HS_B
        channelII.FT_SPECIFY_SERIAL_NUMBER = False
        channelII.FT_DESIRED_SERIAL = ""

        setDefaultTxGainLut()
        setDefaultRxGainLut()

        DefineDeviceStructures()

        ' Both channel configurations are fully filled in before they reach
        ' InstantiateIoInterface. Any further option on channelI or channelII has to be set above
        ' this call.
        InstantiateIoInterface(channelI, channelII)

        ' This runs last, after the LUTs, the device structures and the I/O interface are in
        ' place. Whatever it assigns overrides the same members set earlier in this constructor.
        SetDefaultValue()

    End Sub
End Class
