' Holds starting values for the F5xx8 class's private fields and a table of supported device
' identities. The partial class declares four handler signatures for register reads, writes and
' their failures. It also has a protected routine that gives every listed pvt_ field a fixed
' value, so the model starts from a known state. F5xxx_Generic derives from F5xx8, chains to the
' base constructor and overrides DefineDeviceStructures to fill DEVICES with four DeviceOptions
' entries, each pairing identification values with a DEVICE type. Option Strict On makes implicit
' narrowing conversions and late binding compile errors throughout the file.
Option Strict On
Imports System.Dynamic

Partial Public Class F5xx8
#Region "Events"
    ''' <summary>
    ''' Successful read and write handlers receive the raising F5xx8 instance plus the register
    ''' address and value, both UInt32, so one handler can serve several device objects.
    ''' </summary>
    Public Delegate Sub RegisterReadEventHandler(ByVal sender As F5xx8, ByVal registerAddress As UInt32, ByVal registerValue As UInt32)
    Public Delegate Sub RegisterWrittenEventHandler(ByVal sender As F5xx8, ByVal registerAddress As UInt32, ByVal registerValue As UInt32)
    ''' <summary>
    ''' Failure handlers get only the sender and the address, so a subscriber learns which register
    ''' failed but receives no value.
    ''' </summary>
    Public Delegate Sub RegisterReadErrorEventHandler(ByVal sender As F5xx8, ByVal registerAddress As UInt32)
    Public Delegate Sub RegisterWriteErrorEventHandler(ByVal sender As F5xx8, ByVal registerAddress As UInt32)
#End Region

#Region "Generic F5xxx Device Features"
    ''' <summary>
    ''' Only assigns fields: nothing here reads or writes a device or raises an event, so calling it
    ''' resets the in-memory values alone. Being Protected, it can be called from F5xx8 and from
    ''' derived classes such as F5xxx_Generic. A field left out of this list keeps whatever value it
    ''' held before the call.
    ''' </summary>
    Protected Sub SetDeviceDefaultsF5288_2p5V()
        ' set generic defaults - these are based off of the boot-up values of the registers

        pvt_ADC_AVG = 4
        ' Assignments follow text-sorted name order, so numbered fields run 1, 10, 11 … 19, 2, 20
        ' … 29, 3, 30, 31, 32, 4 … 9. To find or add a field such as pvt_ADC_DONE_5, look where
        ' its name sorts as a string, not where its number falls.
        pvt_ADC_CLK_HIGH = 3
        pvt_ADC_CLK_LOW = 0
        pvt_ADC_DONE_1 = 0
        pvt_ADC_DONE_10 = 0
        pvt_ADC_DONE_11 = 0
        pvt_ADC_DONE_12 = 0
        pvt_ADC_DONE_13 = 0
        pvt_ADC_DONE_14 = 0
        pvt_ADC_DONE_15 = 0
        pvt_ADC_DONE_16 = 0
        pvt_ADC_DONE_17 = 0
        pvt_ADC_DONE_18 = 0
        pvt_ADC_DONE_19 = 0
        pvt_ADC_DONE_2 = 0
        pvt_ADC_DONE_20 = 0
        pvt_ADC_DONE_21 = 0
        pvt_ADC_DONE_22 = 0
        pvt_ADC_DONE_23 = 0
        pvt_ADC_DONE_24 = 0
        pvt_ADC_DONE_25 = 0
        pvt_ADC_DONE_26 = 0
        pvt_ADC_DONE_27 = 0
        pvt_ADC_DONE_28 = 0
        pvt_ADC_DONE_29 = 0
        pvt_ADC_DONE_3 = 0
        pvt_ADC_DONE_30 = 0
        pvt_ADC_DONE_31 = 0
        pvt_ADC_DONE_32 = 0
        pvt_ADC_DONE_4 = 0
        pvt_ADC_DONE_5 = 0
        pvt_ADC_DONE_6 = 0
        pvt_ADC_DONE_7 = 0
        pvt_ADC_DONE_8 = 0
        pvt_ADC_DONE_9 = 0
        pvt_ADC_I_X2 = 0
        pvt_ADC_START = 0
        ' All 32 ADC_VALUE fields start at zero, as do the 32 ADC_DONE fields above and the 32
        ' RSV_DATA_ADC fields further down.
        pvt_ADC_VALUE_1 = 0
        pvt_ADC_VALUE_10 = 0
        pvt_ADC_VALUE_11 = 0
        pvt_ADC_VALUE_12 = 0
        pvt_ADC_VALUE_13 = 0
        pvt_ADC_VALUE_14 = 0
        pvt_ADC_VALUE_15 = 0
        pvt_ADC_VALUE_16 = 0
        pvt_ADC_VALUE_17 = 0
        pvt_ADC_VALUE_18 = 0
        pvt_ADC_VALUE_19 = 0
        pvt_ADC_VALUE_2 = 0
        pvt_ADC_VALUE_20 = 0
        pvt_ADC_VALUE_21 = 0
        pvt_ADC_VALUE_22 = 0
        pvt_ADC_VALUE_23 = 0
        pvt_ADC_VALUE_24 = 0
        pvt_ADC_VALUE_25 = 0
        pvt_ADC_VALUE_26 = 0
        pvt_ADC_VALUE_27 = 0
        pvt_ADC_VALUE_28 = 0
        pvt_ADC_VALUE_29 = 0
        pvt_ADC_VALUE_3 = 0
        pvt_ADC_VALUE_30 = 0
        pvt_ADC_VALUE_31 = 0
        pvt_ADC_VALUE_32 = 0
        pvt_ADC_VALUE_4 = 0
        pvt_ADC_VALUE_5 = 0
        pvt_ADC_VALUE_6 = 0
        pvt_ADC_VALUE_7 = 0
        pvt_ADC_VALUE_8 = 0
        pvt_ADC_VALUE_9 = 0
        pvt_AOUT_EN = 0
        pvt_AOUT_SEL = 0
        pvt_BASE_CLK_CTRL = 11
        pvt_CHOPPER_EN = 0
        ' 65535 is 0xFFFF, all sixteen low bits set, unlike the neighbouring DATA and OTP fields,
        ' which start at zero.
        pvt_CRC_RESULT = 65535
        pvt_DATA_CH1 = 0
        pvt_DATA_CH2 = 0
        pvt_DATA_CH3 = 0
        pvt_DATA_OTP_REG0 = 0
        pvt_DATA_OTP_REG1 = 0
        pvt_DATA_OTP_REG10 = 0
        pvt_DATA_OTP_REG11 = 0
        pvt_DATA_OTP_REG12 = 0
        pvt_DATA_OTP_REG13 = 0
        pvt_DATA_OTP_REG14 = 0
        pvt_DATA_OTP_REG15 = 0
        pvt_DATA_OTP_REG2 = 0
        pvt_DATA_OTP_REG3 = 0
        pvt_DATA_OTP_REG4 = 0
        pvt_DATA_OTP_REG5 = 0
        pvt_DATA_OTP_REG6 = 0
        pvt_DATA_OTP_REG7 = 0
        pvt_DATA_OTP_REG8 = 0
        pvt_DATA_OTP_REG9 = 0
        pvt_EXT_1 = 0
        pvt_EXT_2 = 0
        pvt_EXT_3 = 0
        pvt_EXT_4 = 0
        pvt_EXT_5 = 0
        pvt_EXT_6 = 0
        pvt_EXT_7 = 0
        pvt_H1_EN = 1
        pvt_H2_EN = 1
        pvt_H3_EN = 1
        pvt_H4_EN = 1
        ' 1023 is 2^10 − 1. VLUT_PTR further down gets the same value, and HLUT_TRN and VLUT_TRN
        ' both start at zero, so the H and V pointer pairs match after this routine runs.
        pvt_HLUT_PTR = 1023
        pvt_HLUT_TRN = 0
        pvt_HTX1_PDET_EN = 0
        pvt_HTX2_PDET_EN = 0
        pvt_HTX3_PDET_EN = 0
        pvt_HTX4_PDET_EN = 0
        pvt_H_EN = 0
        pvt_H_TRN = 0

        pvt_IDC_TEST = 0
        pvt_ID_CLASS = 0
        pvt_ID_FREQ = 0
        pvt_IO_TEST = 0
        ' Starts False, the only field in the routine set with a Boolean literal rather than a
        ' number.
        pvt_LNA_SW_GPIO_STATE = False
        pvt_LSB_SEL = 0
        pvt_MBIAS_EN = 0
        pvt_METAL_REV = 0
        pvt_OSC_EN = 0
        pvt_OSC_FREQ = 2
        pvt_OTP_CUR = 1
        pvt_OTP_EN = 0
        pvt_OTP_POR = 1
        pvt_OTP_PROG = 0
        pvt_OTP_READ = 0
        pvt_OTP_RW_ADDRESS = 0
        pvt_OTP_WR_BIT = 0
        pvt_PCM_CH_SEL = 0
        pvt_PCM_CLK_DIV = 0
        pvt_PCM_START = 0

        ' The PDETH and PDETV groups get identical AMPEN, ATEST and RANGE defaults. The same H/V
        ' match holds for every RX and TX block below, so changing one side's default alone breaks
        ' that symmetry.
        pvt_PDETH_AMPEN = 0
        pvt_PDETH_ATEST = 2
        pvt_PDETH_RANGE = 2
        pvt_PDETV_AMPEN = 0
        pvt_PDETV_ATEST = 2
        pvt_PDETV_RANGE = 2

        pvt_PDREF_H1 = 0
        pvt_PDREF_H2 = 0
        pvt_PDREF_H3 = 0
        pvt_PDREF_H4 = 0
        pvt_PDREF_V1 = 0
        pvt_PDREF_V2 = 0
        pvt_PDREF_V3 = 0
        pvt_PDREF_V4 = 0
        pvt_PD_BIAS_BUF_CTRL = 4
        pvt_PD_BIAS_BUF_PROF = 1
        pvt_PD_BIAS_CTRL = 4
        pvt_PD_BIAS_EN = 0
        pvt_PD_BIAS_PROF = 1
        pvt_PD_DIFF_MODE = 0
        pvt_PD_H1 = 0
        pvt_PD_H2 = 0
        pvt_PD_H3 = 0
        pvt_PD_H4 = 0
        pvt_PD_V1 = 0
        pvt_PD_V2 = 0
        pvt_PD_V3 = 0
        pvt_PD_V4 = 0
        pvt_PTADJ = 4
        pvt_PTAT2_SLOPE = 4

        pvt_RESET = 0
        pvt_RSV_ADC_CLK_CTRL = 0
        pvt_RSV_ADC_CTRL = 0
        pvt_RSV_BIST = 0
        pvt_RSV_CTRL_CFG = 0
        pvt_RSV_DATA_ADC_1 = 0
        pvt_RSV_DATA_ADC_10 = 0
        pvt_RSV_DATA_ADC_11 = 0
        pvt_RSV_DATA_ADC_12 = 0
        pvt_RSV_DATA_ADC_13 = 0
        pvt_RSV_DATA_ADC_14 = 0
        pvt_RSV_DATA_ADC_15 = 0
        pvt_RSV_DATA_ADC_16 = 0
        pvt_RSV_DATA_ADC_17 = 0
        pvt_RSV_DATA_ADC_18 = 0
        pvt_RSV_DATA_ADC_19 = 0
        pvt_RSV_DATA_ADC_2 = 0
        pvt_RSV_DATA_ADC_20 = 0
        pvt_RSV_DATA_ADC_21 = 0
        pvt_RSV_DATA_ADC_22 = 0
        pvt_RSV_DATA_ADC_23 = 0
        pvt_RSV_DATA_ADC_24 = 0
        pvt_RSV_DATA_ADC_25 = 0
        pvt_RSV_DATA_ADC_26 = 0
        pvt_RSV_DATA_ADC_27 = 0
        pvt_RSV_DATA_ADC_28 = 0
        pvt_RSV_DATA_ADC_29 = 0
        pvt_RSV_DATA_ADC_3 = 0
        pvt_RSV_DATA_ADC_30 = 0
        pvt_RSV_DATA_ADC_31 = 0
        pvt_RSV_DATA_ADC_32 = 0
        pvt_RSV_DATA_ADC_4 = 0
        pvt_RSV_DATA_ADC_5 = 0
        pvt_RSV_DATA_ADC_6 = 0
        pvt_RSV_DATA_ADC_7 = 0
        pvt_RSV_DATA_ADC_8 = 0
        pvt_RSV_DATA_ADC_9 = 0
        pvt_RSV_ENH_15_13 = 0
        pvt_RSV_ENH_7_4 = 0
        pvt_RSV_ENV_15_13 = 0
        pvt_RSV_ENV_7_4 = 0
        pvt_RSV_HLUT = 0
        pvt_RSV_OPT_CTRL = 0
        pvt_RSV_PCM_CTRL = 0
        pvt_RSV_PCM_DATA_1 = 0
        pvt_RSV_PCM_DATA_2 = 0
        pvt_RSV_PCM_DATA_3 = 0

        pvt_RSV_PDETH = 0
        pvt_RSV_PDETV = 0

        pvt_RSV_SENS_CTRL = 0
        pvt_RSV_SENS_EN = 0
        pvt_RSV_SPARE1 = 0
        pvt_RSV_SPARE2 = 0
        pvt_RSV_TXH_BIAS_1 = 0
        pvt_RSV_TXH_BIAS_2 = 0
        pvt_RSV_TXH_BIAS_3 = 0
        pvt_RSV_TXH_BIAS_4 = 0
        pvt_RSV_TXH_DRV = 0
        pvt_RSV_TXH_PA = 0
        pvt_RSV_TXH_PS_VGA = 0

        pvt_RSV_TXH_SPARE1 = 0
        pvt_RSV_TXH_SPARE2 = 0
        pvt_RSV_TXV_BIAS_1 = 0
        pvt_RSV_TXV_BIAS_2 = 0
        pvt_RSV_TXV_BIAS_3 = 0
        pvt_RSV_TXV_BIAS_4 = 0
        pvt_RSV_TXV_DRV = 0
        pvt_RSV_TXV_PA = 0
        pvt_RSV_TXV_PS_VGA = 0

        pvt_RSV_TXV_SPARE1 = 0
        pvt_RSV_TXV_SPARE2 = 0
        pvt_RSV_VLUT = 0
        ' The RXH block and the RXV block starting at pvt_RXV_CH_BIAS_1 assign the same value to
        ' each matching field. Within a block, the four numbered channels also start alike, e.g.
        ' GAIN_CTRL 255 and VGA_LUT_VALUE 30 on channels 1 to 4.
        pvt_RXH_CH_BIAS_1 = 4
        pvt_RXH_CH_BIAS_2 = 4
        pvt_RXH_CH_BIAS_3 = 4
        pvt_RXH_CH_BIAS_4 = 4
        pvt_RXH_GAIN_CORR = 3
        pvt_RXH_GAIN_CTRL_1 = 255
        pvt_RXH_GAIN_CTRL_2 = 255
        pvt_RXH_GAIN_CTRL_3 = 255
        pvt_RXH_GAIN_CTRL_4 = 255
        pvt_RXH_GAIN_MODE_1 = 0
        pvt_RXH_GAIN_MODE_2 = 0
        pvt_RXH_GAIN_MODE_3 = 0
        pvt_RXH_GAIN_MODE_4 = 0
        pvt_RXH_LINMODE = 0
        pvt_RXH_LINMODE_EXTPINEN = 0
        pvt_RXH_LNA1_BIAS = 5
        pvt_RXH_LNA1_EN = 1
        pvt_RXH_LNA1_PT = 1
        pvt_RXH_LNA2_BIAS = 3
        pvt_RXH_LNA2_EN = 1
        pvt_RXH_LNA2_PT = 1
        pvt_RXH_PHASE_CORR = 0
        pvt_RXH_PHASE_CTRL_1 = 0
        pvt_RXH_PHASE_CTRL_2 = 0
        pvt_RXH_PHASE_CTRL_3 = 0

        pvt_RXH_PHASE_CTRL_4 = 0
        pvt_RXH_PS_BIAS = 4
        pvt_RXH_PS_CORR = 0
        pvt_RXH_PS_EN = 1
        pvt_RXH_PS_PT = 1
        pvt_RXH_VGA_BIAS = 4
        pvt_RXH_VGA_EN = 1
        pvt_RXH_VGA_LUT_VALUE_1 = 30
        pvt_RXH_VGA_LUT_VALUE_2 = 30
        pvt_RXH_VGA_LUT_VALUE_3 = 30
        pvt_RXH_VGA_LUT_VALUE_4 = 30
        pvt_RXH_VGA_PT = 0
        pvt_RXV_CH_BIAS_1 = 4
        pvt_RXV_CH_BIAS_2 = 4
        pvt_RXV_CH_BIAS_3 = 4
        pvt_RXV_CH_BIAS_4 = 4
        pvt_RXV_GAIN_CORR = 3
        pvt_RXV_GAIN_CTRL_1 = 255
        pvt_RXV_GAIN_CTRL_2 = 255
        pvt_RXV_GAIN_CTRL_3 = 255
        pvt_RXV_GAIN_CTRL_4 = 255
        pvt_RXV_GAIN_MODE_1 = 0
        pvt_RXV_GAIN_MODE_2 = 0
        pvt_RXV_GAIN_MODE_3 = 0
        pvt_RXV_GAIN_MODE_4 = 0
        pvt_RXV_LINMODE = 0
        pvt_RXV_LINMODE_EXTPINEN = 0
        pvt_RXV_LNA1_BIAS = 5
        pvt_RXV_LNA1_EN = 1
        pvt_RXV_LNA1_PT = 1
        pvt_RXV_LNA2_BIAS = 3
        pvt_RXV_LNA2_EN = 1
        pvt_RXV_LNA2_PT = 1
        pvt_RXV_PHASE_CORR = 0
        pvt_RXV_PHASE_CTRL_1 = 0
        pvt_RXV_PHASE_CTRL_2 = 0
        pvt_RXV_PHASE_CTRL_3 = 0
        pvt_RXV_PHASE_CTRL_4 = 0
        pvt_RXV_PS_BIAS = 4
        pvt_RXV_PS_CORR = 0
        pvt_RXV_PS_EN = 1
        pvt_RXV_PS_PT = 1
        pvt_RXV_VGA_BIAS = 4
        pvt_RXV_VGA_EN = 1
        pvt_RXV_VGA_LUT_VALUE_1 = 30
        pvt_RXV_VGA_LUT_VALUE_2 = 30
        pvt_RXV_VGA_LUT_VALUE_3 = 30
        pvt_RXV_VGA_LUT_VALUE_4 = 30
        pvt_RXV_VGA_PT = 0
        pvt_SA_IDX = 0
        pvt_SCAN_MODE = 0
        pvt_SCTAT_CTRL = 8
        pvt_SCTAT_EN = 0
        pvt_SCTAT_TRIM = 0
        pvt_SHIFTREG_ADDR_EN = 0
        pvt_SHIFTREG_ADDR_PROG = 0
        pvt_SRAM_CRC = 0
        pvt_SRAM_DONE = 0
        pvt_SRAM_ERR = 0
        pvt_SRAM_INIT = 0
        pvt_SRAM_SEL = 0
        pvt_STROBE_PROG = 0

        pvt_SW_BIAS_H = 2
        pvt_SW_BIAS_V = 2
        pvt_TSENSE_CORE = 0

        pvt_TSENSE_H1 = 0
        pvt_TSENSE_H2 = 0
        pvt_TSENSE_H3 = 0
        pvt_TSENSE_H4 = 0
        pvt_TSENSE_V1 = 0
        pvt_TSENSE_V2 = 0
        pvt_TSENSE_V3 = 0
        pvt_TSENSE_V4 = 0
        pvt_TSENS_CHOPPER_EN = 0
        pvt_TSENS_EN = 0
        pvt_TSENS_SEL = 0
        pvt_TXH_CH_BIAS_1 = 4
        pvt_TXH_CH_BIAS_2 = 4
        pvt_TXH_CH_BIAS_3 = 4
        pvt_TXH_CH_BIAS_4 = 4
        pvt_TXH_DA_BIAS = 9
        pvt_TXH_DA_CASCBIAS = 6
        pvt_TXH_DA_EN = 1
        pvt_TXH_DA_INPUTCTUNE = 0
        pvt_TXH_DA_INPUTRTUNE = 0
        pvt_TXH_DA_INTERCTUNE = 0
        pvt_TXH_DA_PT = 1
        pvt_TXH_GAIN_CORR = 3
        pvt_TXH_GAIN_CTRL_1 = 255
        pvt_TXH_GAIN_CTRL_2 = 255
        pvt_TXH_GAIN_CTRL_3 = 255
        pvt_TXH_GAIN_CTRL_4 = 255
        ' TX GAIN_MODE fields start at 1 on all four channels, whereas the RX GAIN_MODE fields
        ' above start at 0; GAIN_CTRL is 255 on both paths.
        pvt_TXH_GAIN_MODE_1 = 1
        pvt_TXH_GAIN_MODE_2 = 1
        pvt_TXH_GAIN_MODE_3 = 1
        pvt_TXH_GAIN_MODE_4 = 1
        pvt_TXH_PA_BG = 1
        pvt_TXH_PA_BIAS = 7
        pvt_TXH_PA_BIASR = 3
        pvt_TXH_PA_CASCBIAS = 3
        pvt_TXH_PA_CASCCAP = 0
        pvt_TXH_PA_EN = 1
        pvt_TXH_PA_FB = 1
        pvt_TXH_PHASE_CORR = 0
        pvt_TXH_PHASE_CTRL_1 = 0
        pvt_TXH_PHASE_CTRL_2 = 0
        pvt_TXH_PHASE_CTRL_3 = 0
        pvt_TXH_PHASE_CTRL_4 = 0
        pvt_TXH_PS_BIAS = 4
        pvt_TXH_PS_CORR = 0
        pvt_TXH_PS_EN = 1
        pvt_TXH_PS_PT = 1

        pvt_TXH_VGA1_BIAS = 4
        pvt_TXH_VGA1_EN = 1
        pvt_TXH_VGA1_PT = 1
        pvt_TXH_VGA2_BIAS = 5
        pvt_TXH_VGA2_EN = 1
        pvt_TXH_VGA2_PT = 0
        ' TX VGA LUT values start at 63, against 30 for the RX LUT values.
        pvt_TXH_VGA_LUT_VALUE_1 = 63
        pvt_TXH_VGA_LUT_VALUE_2 = 63
        pvt_TXH_VGA_LUT_VALUE_3 = 63
        pvt_TXH_VGA_LUT_VALUE_4 = 63
        ' From here the TXV block repeats the TXH defaults field for field, from CH_BIAS 4 and
        ' DA_BIAS 9 through VGA_LUT_VALUE 63.
        pvt_TXV_CH_BIAS_1 = 4
        pvt_TXV_CH_BIAS_2 = 4
        pvt_TXV_CH_BIAS_3 = 4
        pvt_TXV_CH_BIAS_4 = 4
        pvt_TXV_DA_BIAS = 9
        pvt_TXV_DA_CASCBIAS = 6
        pvt_TXV_DA_EN = 1
        pvt_TXV_DA_INPUTCTUNE = 0
        pvt_TXV_DA_INPUTRTUNE = 0
        pvt_TXV_DA_INTERCTUNE = 0
        pvt_TXV_DA_PT = 1
        pvt_TXV_GAIN_CORR = 3
        pvt_TXV_GAIN_CTRL_1 = 255
        pvt_TXV_GAIN_CTRL_2 = 255
        pvt_TXV_GAIN_CTRL_3 = 255
        pvt_TXV_GAIN_CTRL_4 = 255
        pvt_TXV_GAIN_MODE_1 = 1
        pvt_TXV_GAIN_MODE_2 = 1
        pvt_TXV_GAIN_MODE_3 = 1
        pvt_TXV_GAIN_MODE_4 = 1
        pvt_TXV_PA_BG = 1
        pvt_TXV_PA_BIAS = 7
        pvt_TXV_PA_BIASR = 3
        pvt_TXV_PA_CASCBIAS = 3
        pvt_TXV_PA_CASCCAP = 0
        pvt_TXV_PA_EN = 1
        pvt_TXV_PA_FB = 1
        pvt_TXV_PHASE_CORR = 0
        pvt_TXV_PHASE_CTRL_1 = 0
        pvt_TXV_PHASE_CTRL_2 = 0
        pvt_TXV_PHASE_CTRL_3 = 0
        pvt_TXV_PHASE_CTRL_4 = 0
        pvt_TXV_PS_BIAS = 4
        pvt_TXV_PS_CORR = 0
        pvt_TXV_PS_EN = 1
        pvt_TXV_PS_PT = 1

        pvt_TXV_VGA1_BIAS = 4
        pvt_TXV_VGA1_EN = 1
        pvt_TXV_VGA1_PT = 1
        pvt_TXV_VGA2_BIAS = 5
        pvt_TXV_VGA2_EN = 1
        pvt_TXV_VGA2_PT = 0
        pvt_TXV_VGA_LUT_VALUE_1 = 63
        pvt_TXV_VGA_LUT_VALUE_2 = 63
        pvt_TXV_VGA_LUT_VALUE_3 = 63
        pvt_TXV_VGA_LUT_VALUE_4 = 63
        ' V1 to V4 enables start at 1 like H1 to H4, while V_EN and H_EN both start at 0.
        pvt_V1_EN = 1
        pvt_V2_EN = 1
        pvt_V3_EN = 1
        pvt_V4_EN = 1

        ' ID_CLASS, ID_FREQ, METAL_REV and VARIANTS all default to 0, the same values the first
        ' two DEVICES entries in F5xxx_Generic carry for those fields.
        pvt_VARIANTS = 0
        pvt_VBG_SEL = 1
        pvt_VLUT_PTR = 1023
        pvt_VLUT_TRN = 0
        pvt_VTX1_PDET_EN = 0
        pvt_VTX2_PDET_EN = 0
        pvt_VTX3_PDET_EN = 0
        pvt_VTX4_PDET_EN = 0
        pvt_V_EN = 0
        pvt_V_TRN = 0
    End Sub



#End Region
End Class

#Region "Generic F5xxx Device"
''' <summary>
''' A concrete F5xx8 that adds only the device table; all other behaviour comes from the base class.
''' </summary>
Public Class F5xxx_Generic
    Inherits F5xx8

    ''' <summary>
    ''' Chains straight to the F5xx8 constructor with no extra setup, so the order of
    ''' initialisation, including when DefineDeviceStructures runs, is set by the base class.
    ''' </summary>
    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' Rebuilds DEVICES on each call: ReDim without Preserve discards earlier contents, so entries
    ''' placed in the array before this runs are lost.
    ''' </summary>
    Protected Overrides Sub DefineDeviceStructures()
        ' ReDim takes the upper bound, so DEVICES(3) gives four slots, indices 0 to 3. A fifth
        ' entry needs this bound raised to 4 first, or its assignment throws
        ' IndexOutOfRangeException.
        ReDim DEVICES(3)
        ' Entries 0 and 1 share DEVICE_TYPE F5268_2P5 and every ID field, differing only in
        ' BASE_REV (3 versus 4), so both revisions map to the same type. ID_CLASS, METAL_REV and
        ' VARIANTS are 0 in all four entries.
        DEVICES(0) = New F5xx8_DLL.DeviceOptions() With {.ID_CLASS = 0, .ID_FREQ = 0, .METAL_REV = 0, .BASE_REV = 3, .VARIANTS = 0, .DEVICE_TYPE = F5xx8_DLL.DEVICE.F5268_2P5}
        DEVICES(1) = New F5xx8_DLL.DeviceOptions() With {.ID_CLASS = 0, .ID_FREQ = 0, .METAL_REV = 0, .BASE_REV = 4, .VARIANTS = 0, .DEVICE_TYPE = F5xx8_DLL.DEVICE.F5268_2P5}
        ' ID_FREQ 1 with BASE_REV 3 is the sole F5288_2P5 entry.
        DEVICES(2) = New F5xx8_DLL.DeviceOptions() With {.ID_CLASS = 0, .ID_FREQ = 1, .METAL_REV = 0, .BASE_REV = 3, .VARIANTS = 0, .DEVICE_TYPE = F5xx8_DLL.DEVICE.F5288_2P5}
        ' ID_FREQ 3 with BASE_REV 4 gives F6506_2P5; no entry uses ID_FREQ 2.
        DEVICES(3) = New F5xx8_DLL.DeviceOptions() With {.ID_CLASS = 0, .ID_FREQ = 3, .METAL_REV = 0, .BASE_REV = 4, .VARIANTS = 0, .DEVICE_TYPE = F5xx8_DLL.DEVICE.F6506_2P5}
    End Sub
End Class

#End Region
