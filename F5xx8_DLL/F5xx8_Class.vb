' Sets up an F5xx8 object that drives the part over SPI through FTDI MPSSE objects, and gives it a
' fixed register map. The constructor sets interface defaults and clears every cached register
' field to zero. It then records the register and field names as string lists, runs DefineTypes,
' the two default gain LUT setups and DefineDeviceStructures, stores the two FtdiMpsseSpi
' references, and ends with SetDefaultValue. SetRegisterAddressesAndMasks runs early in the
' constructor and fills in each register's address and its read-compare mask. The
' System.ComponentModel import brings INotifyPropertyChanged into scope for the class to
' implement.
Imports System.ComponentModel

Partial Public Class F5xx8
    Implements INotifyPropertyChanged

#Region "Class Constructor"

    ''' <summary>
    ''' Takes the main SPI interface and the level-shifter interface. ByRef on these reference-type
    ''' parameters would let the constructor reassign the caller's variables, but here they are only
    ''' copied into IoInterface and IoInterfaceLevShift. The order of steps matters. The address map
    ''' is set before the name lists and helper calls. The FTDI references are stored only after
    ''' DefineTypes through DefineDeviceStructures have run, so those four calls cannot rely on this
    ''' constructor having set IoInterface yet.
    ''' </summary>
    Public Sub New(ByRef ftdiObject As FtdiMpsseSpi, ByRef ftdiLevShifterObject As FtdiMpsseSpi)
        'Set the default device (this probably should be passed into the constructor to decouple 
        'the F5xx8 device type from its class object).

        'Create a unique identifier for the object (not currently used)
        idValue = Guid.NewGuid

        'This should be passed into the constructor, leave null to allow inheritance by the parent
        Me.meType = Nothing

        'Set the GPIOL idle high value.  This MUST be 0x04 or higher to avoid Gilbert Cell interference
        'amongst the different PA channels.
        _DEFAULT_FT_MPSSE_HIGH_BUS_IDLE_VALUE = 4
        ' The main bus idle value above is 4, but the direction byte here, and the level shifter's
        ' idle value and direction below, are all 255 (&HFF), with all eight high-bus bits set. In
        ' an MPSSE direction byte, a set bit makes that pin an output.
        _DEFAULT_FT_MPSSE_HIGH_BUS_IDLE_DIR = 255
        _DEFAULT_FT_MPSSE_LEV_SHIFT_HIGH_BUS_IDLE_VALUE = 255
        _DEFAULT_FT_MPSSE_LEV_SHIFT_HIGH_BUS_IDLE_DIR = 255
        ' The two flags start out of step: IsOpen is False while HasValidDriverHandle is True.
        ' Code that checks only one of them cannot infer the other at this point.
        IsOpen = False
        HasValidDriverHandle = True
        ' Both VGA LUT flags start True, and pvt_autoStoreSetValuesInLUT further down also starts
        ' True.
        pvt_TX_VGA_LUT_ENABLED = True
        pvt_RX_VGA_LUT_ENABLED = True
        ' The LNA switch GPIO state starts False. It is the one entry in _FieldPropertyNames that
        ' is set with False rather than with a numeric 0.
        pvt_LNA_SW_GPIO_STATE = False
        ' READBACK_EVERY_WRITE and READ_MODIFY_WRITE (a few lines down) both start False, so a
        ' caller must turn either mode on explicitly after construction.
        READBACK_EVERY_WRITE = False
        ' Register loads default to the REGISTER_IMMEDIATE member of RF_LOAD.
        pvt_REGISTER_LOAD_IMMEDIATE = F5xx8_DLL.RF_LOAD.REGISTER_IMMEDIATE
        ' The default target is ChipAddress 0 on chip select Cs0. A part on another select line or
        ' at another address needs these values changed before any transfer.
        ChipAddress = 0
        ChipSelect = FtdiMpsseSpi.ChipSelect.Cs0
        ' The declared upper bound is 1, so DEVICES gets two elements, index 0 and 1. Each holds
        ' DeviceOptions' default value, and no line of this constructor fills them.
        DEVICES = New F5xx8_DLL.DeviceOptions(1) {}
        pvt_autoStoreSetValuesInLUT = True
        READ_MODIFY_WRITE = False
        ' This runs before the name lists are built and before the setup calls, so every
        ' _REG_..._ADDR and mask value already exists when later steps run.
        SetRegisterAddressesAndMasks()
        ' The default device is F5268_2P5, while meType above is left as Nothing.
        pvt_device = F5xx8_DLL.DEVICE.F5268_2P5
        ' The read, write and clock frequency settings all start at 1.0; the MHz suffix in their
        ' names gives the unit.
        pvt_ReadFrequencyMHz = 1.0
        pvt_WriteFrequencyMHz = 1.0
        pvt_ClockFrequencyMHz = 1.0
        ' The 3UI literal makes rxQueueLength a UInteger, so it can never hold a negative length.
        rxQueueLength = 3UI
        ' From here down to the line before EnableSpiDelay, each cached register field is cleared
        ' to 0. Most groups open with an RSV_ field whose name echoes a register name, such as
        ' RSV_VLUT or RSV_SENS_EN. Each line is an independent assignment, so the order of the
        ' lines has no effect.
        pvt_IO_TEST = 0
        pvt_RSV_CTRL_CFG = 0
        pvt_SCAN_MODE = 0
        pvt_RESET = 0
        ' The shift-register, strobe and H/V train and enable fields that follow all appear in
        ' _FieldPropertyNames. IO_TEST, RSV_CTRL_CFG, SCAN_MODE and RESET above do not.
        pvt_SHIFTREG_ADDR_EN = 0
        pvt_SHIFTREG_ADDR_PROG = 0
        pvt_SA_IDX = 0
        pvt_STROBE_PROG = 0
        pvt_H_TRN = 0
        pvt_V_TRN = 0
        pvt_H_EN = 0
        pvt_V_EN = 0
        ' The VLUT group and the HLUT group below mirror each other. Each has a TRN and a PTR
        ' field and four channel enables, listed from 4 down to 1.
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
        ' This group ends with MBIAS_EN. Unlike most groups, it has no RSV_ field at its start.
        pvt_SCTAT_CTRL = 0
        pvt_SCTAT_TRIM = 0
        pvt_SCTAT_EN = 0
        pvt_PTAT2_SLOPE = 0
        pvt_PTADJ = 0
        pvt_VBG_SEL = 0
        pvt_MBIAS_EN = 0
        ' This group holds one temperature-sense select and enable, then eight power-detector
        ' enables: four H-side (HTX4 to HTX1) and four V-side (VTX4 to VTX1), each listed from
        ' channel 4 down to 1.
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
        ' The power-detector bias buffer and bias fields and the chopper enable are all in
        ' _FieldPropertyNames; only RSV_SENS_CTRL is left out.
        pvt_RSV_SENS_CTRL = 0
        pvt_PD_BIAS_BUF_PROF = 0
        pvt_PD_BIAS_BUF_CTRL = 0
        pvt_PD_BIAS_PROF = 0
        pvt_PD_BIAS_CTRL = 0
        pvt_PD_BIAS_EN = 0
        pvt_TSENS_CHOPPER_EN = 0
        ' None of the identification fields ID_CLASS through VARIANTS appears in
        ' _FieldPropertyNames. The same holds for the BIST, CRC, OTP, PCM and per-ADC data fields
        ' further down.
        pvt_ID_CLASS = 0
        pvt_ID_FREQ = 0
        pvt_BASE_REV = 0
        pvt_METAL_REV = 0
        pvt_VARIANTS = 0
        ' The SRAM flags and CRC_RESULT that follow start at 0 like every other cached value. None
        ' of them is listed by name in _FieldPropertyNames.
        pvt_RSV_BIST = 0
        pvt_SRAM_DONE = 0
        pvt_SRAM_ERR = 0
        pvt_SRAM_SEL = 0
        pvt_SRAM_CRC = 0
        pvt_SRAM_BIST = 0
        pvt_SRAM_INIT = 0
        pvt_CRC_RESULT = 0
        ' Seven EXT entries come first, then nine TSENSE entries (H4 to H1, V4 to V1 and CORE),
        ' then eight PDREF entries and eight PD entries. All of these are listed in
        ' _FieldPropertyNames.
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
        ' ADC control fields, including ADC_START. Every one except RSV_ADC_CTRL is in
        ' _FieldPropertyNames.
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
        ' ADC clock control fields, including the averaging setting and the high and low clock
        ' counts.
        pvt_RSV_ADC_CLK_CTRL = 0
        pvt_ADC_AVG = 0
        pvt_BASE_CLK_CTRL = 0
        pvt_ADC_CLK_HIGH = 0
        pvt_ADC_CLK_LOW = 0
        ' OTP control fields, under a reserved field that uses the name RSV_OPT_CTRL as it stands.
        pvt_RSV_OPT_CTRL = 0
        pvt_OTP_WR_BIT = 0
        pvt_OTP_RW_ADDRESS = 0
        pvt_OTP_PROG = 0
        pvt_OTP_POR = 0
        pvt_OTP_CUR = 0
        pvt_OTP_READ = 0
        pvt_OTP_EN = 0
        ' PCM control fields come first, then three PCM data channels. Each data channel is paired
        ' with its own reserved field, matching the three PCM data registers at addresses 21 to
        ' 23.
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
        ' Sixteen DATA_OTP_REG fields are cleared in pairs, odd index first (1 and 0, then 3 and
        ' 2, and so on). Eight REG_DATA_OTP addresses (24 to 31) exist for them. The pairing order
        ' changes nothing here, because each line is a plain assignment.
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
        ' V-side enable group: five TX stage enables and four RX stage enables, set between two
        ' reserved fields named with the bit ranges 15_13 and 7_4.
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
        ' RXV LNA group: a point and a bias value for each of the two LNA stages, plus the
        ' linearity mode and its external-pin enable.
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
        ' RXV correction fields. PHASE_CORR comes before GAIN_CORR here, while the RXH group
        ' further down lists GAIN_CORR first. Keep that in mind when comparing the two groups line
        ' by line.
        pvt_RSV_RXV_6_5 = 0
        pvt_RXV_PHASE_CORR = 0
        pvt_RXV_GAIN_CORR = 0
        pvt_RXV_PS_CORR = 0
        pvt_RXV_PS_PT = 0
        pvt_RXV_PS_BIAS = 0
        pvt_RSV_RXV_SPARE1 = 0
        pvt_RSV_RXV_SPARE2 = 0
        ' TXV PA group, followed by the driver (DRV) group and the phase-shifter/VGA group. The H
        ' side repeats all three name for name.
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
        ' The PDETV group and SW_BIAS_V close the V-side block.
        pvt_RSV_PDETV = 0
        pvt_PDETV_ATEST = 0
        pvt_PDETV_RANGE = 0
        pvt_PDETV_AMPEN = 0
        pvt_SW_BIAS_V = 0
        ' This H-side block mirrors the V-side block from RSV_ENV_15_13 to SW_BIAS_V, name for
        ' name, with V replaced by H. The matching registers sit 16 addresses higher, for example
        ' REG_ENV at 32 and REG_ENH at 48, or REG_PDETV at 42 and REG_PDETH at 58.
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
        ' Per-channel set values: a phase control, a gain control and a VGA LUT value for each of
        ' the four RXV channels, then the TXV channels. PHASE_CTRL and GAIN_CTRL are in
        ' _FieldPropertyNames, but the VGA_LUT_VALUE entries are not.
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
        ' Per-channel RXV bias fields, each with a reserved field, a gain mode and a channel bias.
        ' Channel n shares its index with REG_RXV_BIAS_n_ADDR, which sits at 66 + 4(n−1); channel
        ' 3 is at 74.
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
        ' Per-channel TXV bias fields. The same-index REG_TXV_BIAS_n_ADDR sits at 67 + 4(n−1);
        ' channel 4 is at 79.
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
        ' The H-side per-channel blocks repeat the V-side pattern. The same-index registers start
        ' at 80 instead of 64, for example REG_RXH_SET_1 at 80 and REG_TXH_BIAS_4 at 95.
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
        ' There are 32 ADC data slots, each with a reserved, a done and a value field. Each is
        ' indexed like REG_DATA_ADC_n_ADDR at 95 + n, so n = 1 gives 96 and n = 32 gives 127. None
        ' of these three field kinds is in _FieldPropertyNames.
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
        ' The SPI delay starts enabled. The D suffix makes 20 a Decimal literal, so SpiDelayMs
        ' holds the delay as an exact decimal value in the unit its name gives.
        EnableSpiDelay = True
        SpiDelayMs = 20D
        ' Each string is the name of a _REG_..._ADDR field without its leading underscore, one for
        ' every address set in SetRegisterAddressesAndMasks. The list is sorted by text, not by
        ' address. So REG_DATA_ADC_10_ADDR comes before REG_DATA_ADC_2_ADDR, and REG_CTRL_CFG_ADDR
        ' (address 0) is eighth. Adding a register means adding its name here as well as its
        ' address and mask.
        _RegPropertyNames = New List(Of String) From {
            "REG_ADC_CLK_CTRL_ADDR", "REG_ADC_CTRL_ADDR", "REG_ADC_SEL1_ADDR", "REG_ADC_SEL2_ADDR",
            "REG_BIST_ADDR", "REG_CHIP_ID_ADDR", "REG_CRC_RESULT_ADDR", "REG_CTRL_CFG_ADDR",
            "REG_DATA_ADC_1_ADDR", "REG_DATA_ADC_10_ADDR", "REG_DATA_ADC_11_ADDR", "REG_DATA_ADC_12_ADDR",
            "REG_DATA_ADC_13_ADDR", "REG_DATA_ADC_14_ADDR", "REG_DATA_ADC_15_ADDR", "REG_DATA_ADC_16_ADDR",
            "REG_DATA_ADC_17_ADDR", "REG_DATA_ADC_18_ADDR", "REG_DATA_ADC_19_ADDR", "REG_DATA_ADC_2_ADDR",
            "REG_DATA_ADC_20_ADDR", "REG_DATA_ADC_21_ADDR", "REG_DATA_ADC_22_ADDR", "REG_DATA_ADC_23_ADDR",
            "REG_DATA_ADC_24_ADDR", "REG_DATA_ADC_25_ADDR", "REG_DATA_ADC_26_ADDR", "REG_DATA_ADC_27_ADDR",
            "REG_DATA_ADC_28_ADDR", "REG_DATA_ADC_29_ADDR", "REG_DATA_ADC_3_ADDR", "REG_DATA_ADC_30_ADDR",
            "REG_DATA_ADC_31_ADDR", "REG_DATA_ADC_32_ADDR", "REG_DATA_ADC_4_ADDR", "REG_DATA_ADC_5_ADDR",
            "REG_DATA_ADC_6_ADDR", "REG_DATA_ADC_7_ADDR", "REG_DATA_ADC_8_ADDR", "REG_DATA_ADC_9_ADDR",
            "REG_DATA_OTP1_ADDR", "REG_DATA_OTP2_ADDR", "REG_DATA_OTP3_ADDR", "REG_DATA_OTP4_ADDR",
            "REG_DATA_OTP5_ADDR", "REG_DATA_OTP6_ADDR", "REG_DATA_OTP7_ADDR", "REG_DATA_OTP8_ADDR",
            "REG_DATA_PCM1_ADDR", "REG_DATA_PCM2_ADDR", "REG_DATA_PCM3_ADDR", "REG_ENH_ADDR",
            "REG_ENV_ADDR", "REG_HLUT_ADDR", "REG_MBIAS_ADDR", "REG_OTP_CTRL_ADDR",
            "REG_PCM_CTRL_ADDR", "REG_PDETH_ADDR", "REG_PDETV_ADDR", "REG_RXH_BIAS_1_ADDR",
            "REG_RXH_BIAS_2_ADDR", "REG_RXH_BIAS_3_ADDR", "REG_RXH_BIAS_4_ADDR", "REG_RXH_LNA_ADDR",
            "REG_RXH_PS_VGA_ADDR", "REG_RXH_SET_1_ADDR", "REG_RXH_SET_2_ADDR", "REG_RXH_SET_3_ADDR",
            "REG_RXH_SET_4_ADDR", "REG_RXH_SPARE1_ADDR", "REG_RXH_SPARE2_ADDR", "REG_RXV_BIAS_1_ADDR",
            "REG_RXV_BIAS_2_ADDR", "REG_RXV_BIAS_3_ADDR", "REG_RXV_BIAS_4_ADDR", "REG_RXV_LNA_ADDR",
            "REG_RXV_PS_VGA_ADDR", "REG_RXV_SET_1_ADDR", "REG_RXV_SET_2_ADDR", "REG_RXV_SET_3_ADDR",
            "REG_RXV_SET_4_ADDR", "REG_RXV_SPARE1_ADDR", "REG_RXV_SPARE2_ADDR", "REG_SENS_CTRL_ADDR",
            "REG_SENS_EN_ADDR", "REG_SPARE1_ADDR", "REG_SPARE2_ADDR", "REG_TXH_BIAS_1_ADDR",
            "REG_TXH_BIAS_2_ADDR", "REG_TXH_BIAS_3_ADDR", "REG_TXH_BIAS_4_ADDR", "REG_TXH_DRV_ADDR",
            "REG_TXH_PA_ADDR", "REG_TXH_PS_VGA_ADDR", "REG_TXH_SET_1_ADDR", "REG_TXH_SET_2_ADDR",
            "REG_TXH_SET_3_ADDR", "REG_TXH_SET_4_ADDR", "REG_TXH_SPARE1_ADDR", "REG_TXH_SPARE2_ADDR",
            "REG_TXV_BIAS_1_ADDR", "REG_TXV_BIAS_2_ADDR", "REG_TXV_BIAS_3_ADDR", "REG_TXV_BIAS_4_ADDR",
            "REG_TXV_DRV_ADDR", "REG_TXV_PA_ADDR", "REG_TXV_PS_VGA_ADDR", "REG_TXV_SET_1_ADDR",
            "REG_TXV_SET_2_ADDR", "REG_TXV_SET_3_ADDR", "REG_TXV_SET_4_ADDR", "REG_TXV_SPARE1_ADDR",
            "REG_TXV_SPARE2_ADDR", "REG_VLUT_ADDR"}
        ' The field names follow broadly the order of the zeroing lines above. They leave out
        ' every RSV_ field, IO_TEST, SCAN_MODE, RESET, the ID, BIST, SRAM, CRC, OTP and PCM
        ' fields, the VGA_LUT_VALUE entries and the per-ADC done and value fields.
        ' LNA_SW_GPIO_STATE, set to False above, is the last entry.
        _FieldPropertyNames = New List(Of String) From {
            "SHIFTREG_ADDR_EN", "SHIFTREG_ADDR_PROG", "SA_IDX", "STROBE_PROG", "H_TRN", "V_TRN", "H_EN", "V_EN",
            "VLUT_TRN", "VLUT_PTR", "V4_EN", "V3_EN", "V2_EN", "V1_EN", "HLUT_TRN", "HLUT_PTR",
            "H4_EN", "H3_EN", "H2_EN", "H1_EN", "SCTAT_CTRL", "SCTAT_TRIM", "SCTAT_EN", "PTAT2_SLOPE",
            "PTADJ", "VBG_SEL", "MBIAS_EN", "TSENS_SEL", "TSENS_EN", "HTX4_PDET_EN", "HTX3_PDET_EN", "HTX2_PDET_EN",
            "HTX1_PDET_EN", "VTX4_PDET_EN", "VTX3_PDET_EN", "VTX2_PDET_EN", "VTX1_PDET_EN", "PD_BIAS_BUF_PROF", "PD_BIAS_BUF_CTRL", "PD_BIAS_PROF",
            "PD_BIAS_CTRL", "PD_BIAS_EN", "TSENS_CHOPPER_EN", "EXT_7", "EXT_6", "EXT_5", "EXT_4", "EXT_3",
            "EXT_2", "EXT_1", "TSENSE_H4", "TSENSE_H3", "TSENSE_H2", "TSENSE_H1", "TSENSE_V4", "TSENSE_V3",
            "TSENSE_V2", "TSENSE_V1", "TSENSE_CORE", "PDREF_H4", "PDREF_H3", "PDREF_H2", "PDREF_H1", "PDREF_V4",
            "PDREF_V3", "PDREF_V2", "PDREF_V1", "PD_H4", "PD_H3", "PD_H2", "PD_H1", "PD_V4",
            "PD_V3", "PD_V2", "PD_V1", "IDC_TEST", "PD_DIFF_MODE", "OSC_FREQ", "OSC_EN", "AOUT_SEL",
            "AOUT_EN", "LSB_SEL", "CHOPPER_EN", "ADC_I_X2", "ADC_START", "ADC_AVG", "BASE_CLK_CTRL", "ADC_CLK_HIGH",
            "ADC_CLK_LOW", "TXV_PA_EN", "TXV_DA_EN", "TXV_PS_EN", "TXV_VGA2_EN", "TXV_VGA1_EN", "RXV_LNA1_EN", "RXV_LNA2_EN",
            "RXV_PS_EN", "RXV_VGA_EN", "RXV_LNA2_PT", "RXV_LNA2_BIAS", "RXV_LNA1_PT", "RXV_LNA1_BIAS", "RXV_LINMODE", "RXV_LINMODE_EXTPINEN",
            "RXV_VGA_PT", "RXV_VGA_BIAS", "RXV_PHASE_CORR", "RXV_GAIN_CORR", "RXV_PS_CORR", "RXV_PS_PT", "RXV_PS_BIAS", "TXV_PA_FB",
            "TXV_PA_BIASR", "TXV_PA_CASCCAP", "TXV_PA_BG", "TXV_PA_CASCBIAS", "TXV_PA_BIAS", "TXV_DA_INPUTRTUNE", "TXV_DA_INTERCTUNE", "TXV_DA_INPUTCTUNE",
            "TXV_DA_PT", "TXV_DA_CASCBIAS", "TXV_DA_BIAS", "TXV_GAIN_CORR", "TXV_PHASE_CORR", "TXV_PS_CORR", "TXV_PS_PT", "TXV_PS_BIAS",
            "TXV_VGA2_PT", "TXV_VGA2_BIAS", "TXV_VGA1_PT", "TXV_VGA1_BIAS", "PDETV_ATEST", "PDETV_RANGE", "PDETV_AMPEN", "SW_BIAS_V",
            "TXH_PA_EN", "TXH_DA_EN", "TXH_PS_EN", "TXH_VGA2_EN", "TXH_VGA1_EN", "RXH_LNA1_EN", "RXH_LNA2_EN", "RXH_PS_EN",
            "RXH_VGA_EN", "RXH_LNA2_PT", "RXH_LNA2_BIAS", "RXH_LNA1_PT", "RXH_LNA1_BIAS", "RXH_LINMODE", "RXH_LINMODE_EXTPINEN", "RXH_VGA_PT",
            "RXH_VGA_BIAS", "RXH_GAIN_CORR", "RXH_PHASE_CORR", "RXH_PS_CORR", "RXH_PS_PT", "RXH_PS_BIAS", "TXH_PA_FB", "TXH_PA_BIASR",
            "TXH_PA_CASCCAP", "TXH_PA_BG", "TXH_PA_CASCBIAS", "TXH_PA_BIAS", "TXH_DA_INPUTRTUNE", "TXH_DA_INTERCTUNE", "TXH_DA_INPUTCTUNE", "TXH_DA_PT",
            "TXH_DA_CASCBIAS", "TXH_DA_BIAS", "TXH_GAIN_CORR", "TXH_PHASE_CORR", "TXH_PS_CORR", "TXH_PS_PT", "TXH_PS_BIAS", "TXH_VGA2_PT",
            "TXH_VGA2_BIAS", "TXH_VGA1_PT", "TXH_VGA1_BIAS", "PDETH_ATEST", "PDETH_RANGE", "PDETH_AMPEN", "SW_BIAS_H", "RXV_PHASE_CTRL_1",
            "RXV_GAIN_CTRL_1", "RXV_PHASE_CTRL_2", "RXV_GAIN_CTRL_2", "RXV_PHASE_CTRL_3", "RXV_GAIN_CTRL_3", "RXV_PHASE_CTRL_4", "RXV_GAIN_CTRL_4", "TXV_PHASE_CTRL_1",
            "TXV_GAIN_CTRL_1", "TXV_PHASE_CTRL_2", "TXV_GAIN_CTRL_2", "TXV_PHASE_CTRL_3", "TXV_GAIN_CTRL_3", "TXV_PHASE_CTRL_4", "TXV_GAIN_CTRL_4", "RXV_GAIN_MODE_1",
            "RXV_CH_BIAS_1", "RXV_GAIN_MODE_2", "RXV_CH_BIAS_2", "RXV_GAIN_MODE_3", "RXV_CH_BIAS_3", "RXV_GAIN_MODE_4", "RXV_CH_BIAS_4", "TXV_GAIN_MODE_1",
            "TXV_CH_BIAS_1", "TXV_GAIN_MODE_2", "TXV_CH_BIAS_2", "TXV_GAIN_MODE_3", "TXV_CH_BIAS_3", "TXV_GAIN_MODE_4", "TXV_CH_BIAS_4", "RXH_PHASE_CTRL_1",
            "RXH_GAIN_CTRL_1", "RXH_PHASE_CTRL_2", "RXH_GAIN_CTRL_2", "RXH_PHASE_CTRL_3", "RXH_GAIN_CTRL_3", "RXH_PHASE_CTRL_4", "RXH_GAIN_CTRL_4", "TXH_PHASE_CTRL_1",
            "TXH_GAIN_CTRL_1", "TXH_PHASE_CTRL_2", "TXH_GAIN_CTRL_2", "TXH_PHASE_CTRL_3", "TXH_GAIN_CTRL_3", "TXH_PHASE_CTRL_4", "TXH_GAIN_CTRL_4", "RXH_GAIN_MODE_1",
            "RXH_CH_BIAS_1", "RXH_GAIN_MODE_2", "RXH_CH_BIAS_2", "RXH_GAIN_MODE_3", "RXH_CH_BIAS_3", "RXH_GAIN_MODE_4", "RXH_CH_BIAS_4", "TXH_GAIN_MODE_1",
            "TXH_CH_BIAS_1", "TXH_GAIN_MODE_2", "TXH_CH_BIAS_2", "TXH_GAIN_MODE_3", "TXH_CH_BIAS_3", "TXH_GAIN_MODE_4", "TXH_CH_BIAS_4", "LNA_SW_GPIO_STATE"}

        ' These four setup calls run after the address map and both name lists exist, but before
        ' either FTDI reference is stored. Keep the two gain LUT defaults between DefineTypes and
        ' DefineDeviceStructures unless you have checked how those calls depend on each other.
        DefineTypes()
        setDefaultTxGainLut()
        setDefaultRxGainLut()
        DefineDeviceStructures()

        'Set the reference to the FTDI object
        Me.IoInterface = ftdiObject
        ' Both references are stored before SetDefaultValue, so that final step runs with the main
        ' and level-shifter interfaces already in place.
        Me.IoInterfaceLevShift = ftdiLevShifterObject

        'Set the default value of each variable.
        SetDefaultValue()
    End Sub

    ''' <summary>
    ''' Gives every register address and read-compare mask its value. Every constructor calls it.
    ''' </summary>
    Private Sub SetRegisterAddressesAndMasks()
        ' Address layout: the global control and status registers use 0 to 31, the V-side path 32
        ' to 42, the H-side path 48 to 58, the per-channel SET and BIAS registers 64 to 95, and
        ' the ADC data 96 to 127. Addresses 3, 4, 19, 20, 43 to 47 and 59 to 63 are not assigned
        ' here. The lines follow the text order of _RegPropertyNames, not address order.
        _REG_ADC_CLK_CTRL_ADDR = 14
        _REG_ADC_CTRL_ADDR = 13
        _REG_ADC_SEL1_ADDR = 11
        _REG_ADC_SEL2_ADDR = 12
        _REG_BIST_ADDR = 9
        _REG_CHIP_ID_ADDR = 8
        _REG_CRC_RESULT_ADDR = 10
        _REG_CTRL_CFG_ADDR = 0
        ' ADC data register n sits at 95 + n; for example, REG_DATA_ADC_20 is at 115 and
        ' REG_DATA_ADC_9 is at 104.
        _REG_DATA_ADC_1_ADDR = 96
        _REG_DATA_ADC_10_ADDR = 105
        _REG_DATA_ADC_11_ADDR = 106
        _REG_DATA_ADC_12_ADDR = 107
        _REG_DATA_ADC_13_ADDR = 108
        _REG_DATA_ADC_14_ADDR = 109
        _REG_DATA_ADC_15_ADDR = 110
        _REG_DATA_ADC_16_ADDR = 111
        _REG_DATA_ADC_17_ADDR = 112
        _REG_DATA_ADC_18_ADDR = 113
        _REG_DATA_ADC_19_ADDR = 114
        _REG_DATA_ADC_2_ADDR = 97
        _REG_DATA_ADC_20_ADDR = 115
        _REG_DATA_ADC_21_ADDR = 116
        _REG_DATA_ADC_22_ADDR = 117
        _REG_DATA_ADC_23_ADDR = 118
        _REG_DATA_ADC_24_ADDR = 119
        _REG_DATA_ADC_25_ADDR = 120
        _REG_DATA_ADC_26_ADDR = 121
        _REG_DATA_ADC_27_ADDR = 122
        _REG_DATA_ADC_28_ADDR = 123
        _REG_DATA_ADC_29_ADDR = 124
        _REG_DATA_ADC_3_ADDR = 98
        _REG_DATA_ADC_30_ADDR = 125
        _REG_DATA_ADC_31_ADDR = 126
        _REG_DATA_ADC_32_ADDR = 127
        _REG_DATA_ADC_4_ADDR = 99
        _REG_DATA_ADC_5_ADDR = 100
        _REG_DATA_ADC_6_ADDR = 101
        _REG_DATA_ADC_7_ADDR = 102
        _REG_DATA_ADC_8_ADDR = 103
        _REG_DATA_ADC_9_ADDR = 104
        ' OTP data registers run in order at 23 + n, so DATA_OTP1 is at 24 and DATA_OTP8 is at 31,
        ' the top of the global block.
        _REG_DATA_OTP1_ADDR = 24
        _REG_DATA_OTP2_ADDR = 25
        _REG_DATA_OTP3_ADDR = 26
        _REG_DATA_OTP4_ADDR = 27
        _REG_DATA_OTP5_ADDR = 28
        _REG_DATA_OTP6_ADDR = 29
        _REG_DATA_OTP7_ADDR = 30
        _REG_DATA_OTP8_ADDR = 31
        ' The three PCM data registers take 21 to 23, directly below the OTP data.
        _REG_DATA_PCM1_ADDR = 21
        _REG_DATA_PCM2_ADDR = 22
        _REG_DATA_PCM3_ADDR = 23
        ' ENH at 48 is ENV at 32 plus 16. The H-side registers 48 to 58 repeat the V-side order of
        ' 32 to 42, for example RXH_LNA at 49 against RXV_LNA at 33.
        _REG_ENH_ADDR = 48
        _REG_ENV_ADDR = 32
        _REG_HLUT_ADDR = 2
        _REG_MBIAS_ADDR = 5
        _REG_OTP_CTRL_ADDR = 15
        _REG_PCM_CTRL_ADDR = 16
        _REG_PDETH_ADDR = 58
        _REG_PDETV_ADDR = 42
        ' Each H channel uses a stride of four: RXH_SET_n = 80 + 4(n−1), TXH_SET_n = 81 + 4(n−1),
        ' RXH_BIAS_n = 82 + 4(n−1) and TXH_BIAS_n = 83 + 4(n−1). Channel 2 therefore spans 84 to
        ' 87.
        _REG_RXH_BIAS_1_ADDR = 82
        _REG_RXH_BIAS_2_ADDR = 86
        _REG_RXH_BIAS_3_ADDR = 90
        _REG_RXH_BIAS_4_ADDR = 94
        _REG_RXH_LNA_ADDR = 49
        _REG_RXH_PS_VGA_ADDR = 50
        _REG_RXH_SET_1_ADDR = 80
        _REG_RXH_SET_2_ADDR = 84
        _REG_RXH_SET_3_ADDR = 88
        _REG_RXH_SET_4_ADDR = 92
        _REG_RXH_SPARE1_ADDR = 51
        _REG_RXH_SPARE2_ADDR = 52
        ' The V side uses the same four-register stride starting at 64: RXV_SET_1 at 64, TXV_SET_1
        ' at 65, RXV_BIAS_1 at 66 and TXV_BIAS_1 at 67. Channel 4 ends with TXV_BIAS_4 at 79, just
        ' below RXH_SET_1 at 80.
        _REG_RXV_BIAS_1_ADDR = 66
        _REG_RXV_BIAS_2_ADDR = 70
        _REG_RXV_BIAS_3_ADDR = 74
        _REG_RXV_BIAS_4_ADDR = 78
        _REG_RXV_LNA_ADDR = 33
        _REG_RXV_PS_VGA_ADDR = 34
        _REG_RXV_SET_1_ADDR = 64
        _REG_RXV_SET_2_ADDR = 68
        _REG_RXV_SET_3_ADDR = 72
        _REG_RXV_SET_4_ADDR = 76
        _REG_RXV_SPARE1_ADDR = 35
        _REG_RXV_SPARE2_ADDR = 36
        _REG_SENS_CTRL_ADDR = 7
        _REG_SENS_EN_ADDR = 6
        _REG_SPARE1_ADDR = 17
        _REG_SPARE2_ADDR = 18
        _REG_TXH_BIAS_1_ADDR = 83
        _REG_TXH_BIAS_2_ADDR = 87
        _REG_TXH_BIAS_3_ADDR = 91
        _REG_TXH_BIAS_4_ADDR = 95
        _REG_TXH_DRV_ADDR = 54
        _REG_TXH_PA_ADDR = 53
        _REG_TXH_PS_VGA_ADDR = 55
        _REG_TXH_SET_1_ADDR = 81
        _REG_TXH_SET_2_ADDR = 85
        _REG_TXH_SET_3_ADDR = 89
        _REG_TXH_SET_4_ADDR = 93
        _REG_TXH_SPARE1_ADDR = 56
        _REG_TXH_SPARE2_ADDR = 57
        _REG_TXV_BIAS_1_ADDR = 67
        _REG_TXV_BIAS_2_ADDR = 71
        _REG_TXV_BIAS_3_ADDR = 75
        _REG_TXV_BIAS_4_ADDR = 79
        _REG_TXV_DRV_ADDR = 38
        _REG_TXV_PA_ADDR = 37
        _REG_TXV_PS_VGA_ADDR = 39
        _REG_TXV_SET_1_ADDR = 65
        _REG_TXV_SET_2_ADDR = 69
        _REG_TXV_SET_3_ADDR = 73
        _REG_TXV_SET_4_ADDR = 77
        _REG_TXV_SPARE1_ADDR = 40
        _REG_TXV_SPARE2_ADDR = 41
        ' VLUT at 1 and HLUT at 2 sit directly after CTRL_CFG at 0.
        _REG_VLUT_ADDR = 1
        ' The UI suffix makes each mask a UInteger. Every mask is &HFFFF, keeping all sixteen low
        ' bits, except REG_CTRL_CFG's.
        _REG_ADC_CLK_CTRL_READ_COMP_MASK = &HFFFFUI
        _REG_ADC_CTRL_READ_COMP_MASK = &HFFFFUI
        _REG_ADC_SEL1_READ_COMP_MASK = &HFFFFUI
        _REG_ADC_SEL2_READ_COMP_MASK = &HFFFFUI
        _REG_BIST_READ_COMP_MASK = &HFFFFUI
        _REG_CHIP_ID_READ_COMP_MASK = &HFFFFUI
        _REG_CRC_RESULT_READ_COMP_MASK = &HFFFFUI
        ' &HBFF is binary 1011 1111 1111: bits 0 to 9 and bit 11 are set, while bit 10 and bits 12
        ' to 15 are clear. If a read value and a written value are each ANDed with this mask, a
        ' difference only in those bits goes unseen; for example, &H400 And &HBFF is 0.
        _REG_CTRL_CFG_READ_COMP_MASK = &HBFFUI
        ' All 32 ADC data masks keep the full sixteen bits, as do the OTP and PCM data masks that
        ' follow.
        _REG_DATA_ADC_1_READ_COMP_MASK = &HFFFFUI
        _REG_DATA_ADC_10_READ_COMP_MASK = &HFFFFUI
        _REG_DATA_ADC_11_READ_COMP_MASK = &HFFFFUI
        _REG_DATA_ADC_12_READ_COMP_MASK = &HFFFFUI
        _REG_DATA_ADC_13_READ_COMP_MASK = &HFFFFUI
        _REG_DATA_ADC_14_READ_COMP_MASK = &HFFFFUI
        _REG_DATA_ADC_15_READ_COMP_MASK = &HFFFFUI
        _REG_DATA_ADC_16_READ_COMP_MASK = &HFFFFUI
        _REG_DATA_ADC_17_READ_COMP_MASK = &HFFFFUI
        _REG_DATA_ADC_18_READ_COMP_MASK = &HFFFFUI
        _REG_DATA_ADC_19_READ_COMP_MASK = &HFFFFUI
        _REG_DATA_ADC_2_READ_COMP_MASK = &HFFFFUI
        _REG_DATA_ADC_20_READ_COMP_MASK = &HFFFFUI
        _REG_DATA_ADC_21_READ_COMP_MASK = &HFFFFUI
        _REG_DATA_ADC_22_READ_COMP_MASK = &HFFFFUI
        _REG_DATA_ADC_23_READ_COMP_MASK = &HFFFFUI
        _REG_DATA_ADC_24_READ_COMP_MASK = &HFFFFUI
        _REG_DATA_ADC_25_READ_COMP_MASK = &HFFFFUI
        _REG_DATA_ADC_26_READ_COMP_MASK = &HFFFFUI
        _REG_DATA_ADC_27_READ_COMP_MASK = &HFFFFUI
        _REG_DATA_ADC_28_READ_COMP_MASK = &HFFFFUI
        _REG_DATA_ADC_29_READ_COMP_MASK = &HFFFFUI
        _REG_DATA_ADC_3_READ_COMP_MASK = &HFFFFUI
        _REG_DATA_ADC_30_READ_COMP_MASK = &HFFFFUI
        _REG_DATA_ADC_31_READ_COMP_MASK = &HFFFFUI
        _REG_DATA_ADC_32_READ_COMP_MASK = &HFFFFUI
        _REG_DATA_ADC_4_READ_COMP_MASK = &HFFFFUI
        _REG_DATA_ADC_5_READ_COMP_MASK = &HFFFFUI
        _REG_DATA_ADC_6_READ_COMP_MASK = &HFFFFUI
        _REG_DATA_ADC_7_READ_COMP_MASK = &HFFFFUI
        _REG_DATA_ADC_8_READ_COMP_MASK = &HFFFFUI
        _REG_DATA_ADC_9_READ_COMP_MASK = &HFFFFUI
        _REG_DATA_OTP1_READ_COMP_MASK = &HFFFFUI
        _REG_DATA_OTP2_READ_COMP_MASK = &HFFFFUI
        _REG_DATA_OTP3_READ_COMP_MASK = &HFFFFUI
        _REG_DATA_OTP4_READ_COMP_MASK = &HFFFFUI
        _REG_DATA_OTP5_READ_COMP_MASK = &HFFFFUI
        _REG_DATA_OTP6_READ_COMP_MASK = &HFFFFUI
        _REG_DATA_OTP7_READ_COMP_MASK = &HFFFFUI
        _REG_DATA_OTP8_READ_COMP_MASK = &HFFFFUI
        _REG_DATA_PCM1_READ_COMP_MASK = &HFFFFUI
        _REG_DATA_PCM2_READ_COMP_MASK = &HFFFFUI
        _REG_DATA_PCM3_READ_COMP_MASK = &HFFFFUI
        ' The enable-register masks for both sides keep all sixteen bits, so every enable bit
        ' takes part in a masked comparison.
        _REG_ENH_READ_COMP_MASK = &HFFFFUI
        _REG_ENV_READ_COMP_MASK = &HFFFFUI
        _REG_HLUT_READ_COMP_MASK = &HFFFFUI
        _REG_MBIAS_READ_COMP_MASK = &HFFFFUI
        _REG_OTP_CTRL_READ_COMP_MASK = &HFFFFUI
        _REG_PCM_CTRL_READ_COMP_MASK = &HFFFFUI
        _REG_PDETH_READ_COMP_MASK = &HFFFFUI
        _REG_PDETV_READ_COMP_MASK = &HFFFFUI
        _REG_RXH_BIAS_1_READ_COMP_MASK = &HFFFFUI
        _REG_RXH_BIAS_2_READ_COMP_MASK = &HFFFFUI
        _REG_RXH_BIAS_3_READ_COMP_MASK = &HFFFFUI
        _REG_RXH_BIAS_4_READ_COMP_MASK = &HFFFFUI
        _REG_RXH_LNA_READ_COMP_MASK = &HFFFFUI
        _REG_RXH_PS_VGA_READ_COMP_MASK = &HFFFFUI
        _REG_RXH_SET_1_READ_COMP_MASK = &HFFFFUI
        _REG_RXH_SET_2_READ_COMP_MASK = &HFFFFUI
        _REG_RXH_SET_3_READ_COMP_MASK = &HFFFFUI
        _REG_RXH_SET_4_READ_COMP_MASK = &HFFFFUI
        _REG_RXH_SPARE1_READ_COMP_MASK = &HFFFFUI
        _REG_RXH_SPARE2_READ_COMP_MASK = &HFFFFUI
        _REG_RXV_BIAS_1_READ_COMP_MASK = &HFFFFUI
        _REG_RXV_BIAS_2_READ_COMP_MASK = &HFFFFUI
        _REG_RXV_BIAS_3_READ_COMP_MASK = &HFFFFUI
        _REG_RXV_BIAS_4_READ_COMP_MASK = &HFFFFUI
        _REG_RXV_LNA_READ_COMP_MASK = &HFFFFUI
        _REG_RXV_PS_VGA_READ_COMP_MASK = &HFFFFUI
        _REG_RXV_SET_1_READ_COMP_MASK = &HFFFFUI
        _REG_RXV_SET_2_READ_COMP_MASK = &HFFFFUI
        _REG_RXV_SET_3_READ_COMP_MASK = &HFFFFUI
        _REG_RXV_SET_4_READ_COMP_MASK = &HFFFFUI
        _REG_RXV_SPARE1_READ_COMP_MASK = &HFFFFUI
        _REG_RXV_SPARE2_READ_COMP_MASK = &HFFFFUI
        _REG_SENS_CTRL_READ_COMP_MASK = &HFFFFUI
        _REG_SENS_EN_READ_COMP_MASK = &HFFFFUI
        _REG_SPARE1_READ_COMP_MASK = &HFFFFUI
        _REG_SPARE2_READ_COMP_MASK = &HFFFFUI
        _REG_TXH_BIAS_1_READ_COMP_MASK = &HFFFFUI
        _REG_TXH_BIAS_2_READ_COMP_MASK = &HFFFFUI
        _REG_TXH_BIAS_3_READ_COMP_MASK = &HFFFFUI
        _REG_TXH_BIAS_4_READ_COMP_MASK = &HFFFFUI
        _REG_TXH_DRV_READ_COMP_MASK = &HFFFFUI
        _REG_TXH_PA_READ_COMP_MASK = &HFFFFUI
        _REG_TXH_PS_VGA_READ_COMP_MASK = &HFFFFUI
        _REG_TXH_SET_1_READ_COMP_MASK = &HFFFFUI
        _REG_TXH_SET_2_READ_COMP_MASK = &HFFFFUI
        _REG_TXH_SET_3_READ_COMP_MASK = &HFFFFUI
        _REG_TXH_SET_4_READ_COMP_MASK = &HFFFFUI
        _REG_TXH_SPARE1_READ_COMP_MASK = &HFFFFUI
        _REG_TXH_SPARE2_READ_COMP_MASK = &HFFFFUI
        _REG_TXV_BIAS_1_READ_COMP_MASK = &HFFFFUI
        _REG_TXV_BIAS_2_READ_COMP_MASK = &HFFFFUI
        _REG_TXV_BIAS_3_READ_COMP_MASK = &HFFFFUI
        _REG_TXV_BIAS_4_READ_COMP_MASK = &HFFFFUI
        _REG_TXV_DRV_READ_COMP_MASK = &HFFFFUI
        _REG_TXV_PA_READ_COMP_MASK = &HFFFFUI
        _REG_TXV_PS_VGA_READ_COMP_MASK = &HFFFFUI
        _REG_TXV_SET_1_READ_COMP_MASK = &HFFFFUI
        _REG_TXV_SET_2_READ_COMP_MASK = &HFFFFUI
        _REG_TXV_SET_3_READ_COMP_MASK = &HFFFFUI
        _REG_TXV_SET_4_READ_COMP_MASK = &HFFFFUI
        _REG_TXV_SPARE1_READ_COMP_MASK = &HFFFFUI
        _REG_TXV_SPARE2_READ_COMP_MASK = &HFFFFUI
        ' This is the last mask. When adding or removing a register, change this mask block, the
        ' address block above and _RegPropertyNames together, so the three stay one-to-one.
        _REG_VLUT_READ_COMP_MASK = &HFFFFUI
    End Sub
#End Region

End Class
