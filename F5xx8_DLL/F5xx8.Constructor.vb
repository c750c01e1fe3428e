' Builds a ready-to-use F5xx8 object through its parameterless constructor, in one part of a
' partial class that implements INotifyPropertyChanged. The constructor picks the default device,
' sets up register addresses and masks, and gives every cached register field a starting value,
' almost all of them zero. It then stores the register and field property names as strings, fills
' in two FTDI 2232H channel configurations, and loads the default TX and RX gain tables and the
' device structures. Only after all of that does it pass both configurations to
' InstantiateIoInterface. SetDefaultValue runs last, so any value it assigns replaces the zeros
' set earlier.
Imports NationalInstruments.VisaNS
Imports F5xx8_DLL.Communications
Imports Ivi.Visa
Imports System.ComponentModel
Imports System.Runtime.InteropServices
Imports F5xx8_DLL.Targets
Partial Public Class F5xx8
    Implements INotifyPropertyChanged

    ''' <summary>
    ''' Guid.NewGuid runs during field initialization, which happens before the constructor body, so
    ''' each instance starts with its own identifier. The field is Public, so outside code can still
    ''' reassign it.
    ''' </summary>
    Public idValue As Guid = Guid.NewGuid
    ''' <summary>
    ''' The run-time type of this object, set when the I/O interface is made; the register
    ''' functions find their fields and addresses on it by reflection.
    ''' </summary>
    Public meType As Type = Nothing
#Region "USB defaults"
    ''' <summary>
    ''' The USB defaults are ordinary public instance fields, not constants, so each instance
    ''' carries its own copy and a caller can change them after construction. The constructor below
    ''' never touches them.
    ''' </summary>
    Public _DEFAULT_FT_MPSSE_HIGH_BUS_IDLE_VALUE As Integer = &H4
    Public _DEFAULT_FT_MPSSE_HIGH_BUS_IDLE_DIR As Integer = &HFF
    ''' <summary>
    ''' The level-shift pair is set to &amp;HFF for both value and direction, unlike the plain pair
    ''' above, where only the direction is &amp;HFF.
    ''' </summary>
    Public _DEFAULT_FT_MPSSE_LEV_SHIFT_HIGH_BUS_IDLE_VALUE As Integer = &HFF
    Public _DEFAULT_FT_MPSSE_LEV_SHIFT_HIGH_BUS_IDLE_DIR As Integer = &HFF
#End Region

    ''' <summary>
    ''' Starts True, and nothing in this constructor clears it, including the InstantiateIoInterface
    ''' call.
    ''' </summary>
    Public HasValidDriverHandle As Boolean = True
    ''' <summary>
    ''' The TX and RX VGA lookup-table flags both start enabled, before setDefaultTxGainLut and
    ''' setDefaultRxGainLut run in the constructor.
    ''' </summary>
    Public pvt_TX_VGA_LUT_ENABLED As Boolean = True
    Public pvt_RX_VGA_LUT_ENABLED As Boolean = True
    ''' <summary>
    ''' This Boolean is the one backing value declared here whose name appears in
    ''' _FieldPropertyNames, as its last entry "LNA_SW_GPIO_STATE". The constructor leaves it at
    ''' False.
    ''' </summary>
    Public pvt_LNA_SW_GPIO_STATE As Boolean = False

#Region "'REGISTER MAP:'"
    ''' <summary>
    ''' New instances default to the REGISTER_IMMEDIATE load mode, and the constructor does not
    ''' change it.
    ''' </summary>
    Public pvt_REGISTER_LOAD_IMMEDIATE As Global.F5xx8_DLL.F5xx8_DLL.RF_LOAD = Global.F5xx8_DLL.F5xx8_DLL.RF_LOAD.REGISTER_IMMEDIATE

    ''' <summary>
    ''' VB array declarations give the upper bound, not the length, so DEVICES(1) holds two
    ''' elements, at indices 0 and 1.
    ''' </summary>
    Public DEVICES(1) As Global.F5xx8_DLL.F5xx8_DLL.DeviceOptions
#Region "READBACK GROUP"

#End Region

#End Region

    ''' <summary>
    ''' The order of the steps matters. The device is chosen before addresses and masks are set, the
    ''' name lists are built before DefineTypes, and the LUTs and device structures exist before
    ''' InstantiateIoInterface. SetDefaultValue comes after everything else.
    ''' </summary>
    Public Sub New()
        ' The device is chosen before anything else, so SetRegisterAddressesAndMasks on the next
        ' line already runs with F5268_2P5 selected.
        pvt_device = Global.F5xx8_DLL.F5xx8_DLL.DEVICE.F5268_2P5
        SetRegisterAddressesAndMasks()
        ' The read, write and clock frequencies all start at 1.0 MHz.
        pvt_ReadFrequencyMHz = 1.0
        pvt_WriteFrequencyMHz = 1.0
        pvt_ClockFrequencyMHz = 1.0
        ' 3UI is an unsigned integer literal, so rxQueueLength starts at 3 as a UInteger.
        rxQueueLength = 3UI
        ' From here to the ADC block, each cached field value is set to 0, including reserved RSV_
        ' entries and read-back values. These names are not all in _FieldPropertyNames: IO_TEST,
        ' SCAN_MODE, RESET and every RSV_ name are absent from that list.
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
        ' The chip ID values (ID_CLASS, ID_FREQ, BASE_REV, METAL_REV, VARIANTS) are zeroed here,
        ' but none of them is listed in _FieldPropertyNames, although REG_CHIP_ID_ADDR is in
        ' _RegPropertyNames.
        pvt_ID_CLASS = 0
        pvt_ID_FREQ = 0
        pvt_BASE_REV = 0
        pvt_METAL_REV = 0
        pvt_VARIANTS = 0
        ' The BIST, SRAM and CRC_RESULT values are cleared as well, and like the chip ID values
        ' they have no entry in _FieldPropertyNames.
        pvt_RSV_BIST = 0
        pvt_SRAM_DONE = 0
        pvt_SRAM_ERR = 0
        pvt_SRAM_SEL = 0
        pvt_SRAM_CRC = 0
        pvt_SRAM_BIST = 0
        pvt_SRAM_INIT = 0
        pvt_CRC_RESULT = 0
        ' The seven EXT values, the temperature-sense, PD reference and PD values that follow, are
        ' all in _FieldPropertyNames.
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
        ' The OTP control values start at zero and, like the PCM values below, are not in
        ' _FieldPropertyNames.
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
        ' Sixteen OTP data values are zeroed in odd-then-even pairs (1,0 then 3,2 and so on),
        ' while _RegPropertyNames has eight REG_DATA_OTPn_ADDR names. That is sixteen values
        ' against eight register names.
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
        ' The vertical enable bits and the RXV/TXV bias and tuning values up to SW_BIAS_V are
        ' zeroed, and then the same set is repeated with the H prefix.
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
        ' There are four channel slots per path (RXV, TXV, RXH, TXH). PHASE_CTRL and GAIN_CTRL for
        ' each slot are in _FieldPropertyNames, but VGA_LUT_VALUE is not.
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
        ' The per-channel GAIN_MODE and CH_BIAS values are zeroed for slots 1 to 4 of each path,
        ' and both kinds are in _FieldPropertyNames. The RSV_ bias entries are not.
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
        ' There are thirty-two ADC result groups, each with a reserved part, a done flag and a
        ' value, matching REG_DATA_ADC_1 through REG_DATA_ADC_32 in the register name list.
        ' ADC_DONE and ADC_VALUE are not in _FieldPropertyNames.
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
        ' The SPI delay is switched on with 20 ms. 20D is a Decimal literal, so SpiDelayMs gets
        ' the Decimal value 20.
        EnableSpiDelay = True
        SpiDelayMs = 20D
        ' The names are plain strings, so renaming a member elsewhere is not caught by the
        ' compiler here. They are in string-sorted order, which puts REG_DATA_ADC_1_ADDR, then _10
        ' to _19, before _2.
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
        ' The field names are the cached names without their pvt_ prefix, in about the same order
        ' as the zeroing above. They leave out every RSV_ entry and the read-back, OTP, PCM and
        ' ADC result names, and end with LNA_SW_GPIO_STATE.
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

        ' DefineTypes is called only after both name lists have been assigned, so those lists
        ' already hold their full contents when it runs.
        DefineTypes()

        ' Each channel gets its own FTDI_BOARD_CONFIGURATION instance, so setting a field on one
        ' does not affect the other.
        Dim channelAConfig = New MilaTia.FTDI_BOARD_CONFIGURATION
        Dim channelBConfig = New MilaTia.FTDI_BOARD_CONFIGURATION

        ' Channel A is matched as a 2232H part with the A description. Because
        ' FT_SPECIFY_SERIAL_NUMBER is False, serial-number selection is off, and only the model
        ' and description are set here for choosing the device.
        channelAConfig.FT_MODEL = Global.F5xx8_DLL.FTD2XX.FTDI.FT_DEVICE.FT_DEVICE_2232H
        channelAConfig.FT_DESCRIPTION = MilaTia.CALTERO.DUAL_RS232_HS_A
        channelAConfig.FT_SPECIFY_SERIAL_NUMBER = False
        channelAConfig.FT_DESIRED_SERIAL = ""

        ' Channel B has the same settings as channel A except for the description, which names the
        ' B half of the same 2232H part.
        channelBConfig.FT_MODEL = Global.F5xx8_DLL.FTD2XX.FTDI.FT_DEVICE.FT_DEVICE_2232H
        channelBConfig.FT_DESCRIPTION = MilaTia.CALTERO.DUAL_RS232_HS_B
        channelBConfig.FT_SPECIFY_SERIAL_NUMBER = False
        channelBConfig.FT_DESIRED_SERIAL = ""

        ' The default TX and RX gain tables are loaded before DefineDeviceStructures and before
        ' the I/O interface is created, so both steps see populated tables.
        setDefaultTxGainLut()
        setDefaultRxGainLut()

        ' DefineDeviceStructures runs after the gain tables are loaded and before
        ' InstantiateIoInterface.
        DefineDeviceStructures()

        ' Both channel configurations are fully filled in before they reach
        ' InstantiateIoInterface. Any further option on channelAConfig or channelBConfig has to be set above
        ' this call.
        InstantiateIoInterface(channelAConfig, channelBConfig)

        ' SetDefaultValue runs after the I/O interface exists and after all the zero assignments
        ' above, so any field it sets ends up with its value, not zero.
        SetDefaultValue()

    End Sub
End Class
