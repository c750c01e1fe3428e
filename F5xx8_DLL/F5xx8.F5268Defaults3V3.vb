Imports System.ComponentModel

Partial Public Class F5xx8
    Implements INotifyPropertyChanged

#Region " Device Defaults after a power cycle "

    ''' <summary>
    ''' Default Rx gain table. Keys 0 to 30 are gain steps and values are register codes, rising
    ''' with the step from 7 at step 0 to 255 at step 30. No step outside 0 to 30 has an entry.
    ''' Steps are not evenly spaced: most are 7 to 9 codes apart, but step 14 to step 13 drops by 13
    ''' (126 to 113).
    ''' </summary>
    Protected Sub setDefaultRxGainLut()
        ' Builds a new Dictionary rather than clearing the old one. Edited entries are dropped,
        ' and code still holding the previous instance keeps seeing the old table.
        pvt_RxGainLut = New Dictionary(Of Integer, UInteger) From {
            {30, 255},
            {29, 247},
            {28, 240},
            {27, 231},
            {26, 223},
            {25, 215},
            {24, 206},
            {23, 199},
            {22, 191},
            {21, 183},
            {20, 174},
            {19, 166},
            {18, 159},
            {17, 151},
            {16, 143},
            {15, 135},
            {14, 126},
            {13, 113},
            {12, 102},
            {11, 95},
            {10, 86},
            {9, 80},
            {8, 70},
            {7, 61},
            {6, 55},
            {5, 47},
            {4, 37},
            {3, 30},
            {2, 22},
            {1, 15},
            {0, 7}
        }
    End Sub

    ''' <summary>
    ''' Only sets stored values. Nothing here writes to the chip or raises PropertyChanged. The Rx
    ''' gain table is left as it is, so setDefaultRxGainLut must be called on its own to reset it.
    ''' </summary>
    Protected Sub SetDeviceDefaultsF5268_3p3V()
        ' The assignments do not depend on one another, so their order has no effect on the
        ' result. They are listed in ASCII order of name, which is why ADC_DONE_10 comes right
        ' after ADC_DONE_1 and H_EN comes after HTX4_PDET_EN. Of the ADC fields, only ADC_AVG (4)
        ' and ADC_CLK_HIGH (3) start above zero.
        pvt_ADC_AVG = 4
        pvt_ADC_CLK_HIGH = 3
        pvt_ADC_CLK_LOW = 0
        ' ADC_DONE_1 to ADC_DONE_32 is a set of 32 numbered fields, all set to 0. ADC_VALUE_1 to
        ' ADC_VALUE_32 below is another set of 32, also all 0. Because of the string sort, fields
        ' 2 to 9 appear after their two-digit neighbours, so check all 32 names when adding or
        ' removing one.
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
        ' ADC_I_X2 and ADC_START both start at 0, like every ADC_DONE and ADC_VALUE field.
        pvt_ADC_I_X2 = 0
        pvt_ADC_START = 0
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
        ' Both AOUT fields and CHOPPER_EN are 0. BASE_CLK_CTRL is 11, the only value from the
        ' start of the method up to CRC_RESULT that lies outside 0 to 4.
        pvt_AOUT_EN = 0
        pvt_AOUT_SEL = 0
        pvt_BASE_CLK_CTRL = 11
        pvt_CHOPPER_EN = 0
        ' 65535 is &HFFFF, all 16 bits set, while the other data and result fields default to 0.
        pvt_CRC_RESULT = 65535
        ' The three DATA_CH fields and the sixteen DATA_OTP_REG fields, numbered 0 to 15, are all
        ' set to 0. REG10 to REG15 are placed between REG1 and REG2 by the name sort.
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
        ' EXT_1 to EXT_7, seven fields, all start at 0.
        pvt_EXT_1 = 0
        pvt_EXT_2 = 0
        pvt_EXT_3 = 0
        pvt_EXT_4 = 0
        pvt_EXT_5 = 0
        pvt_EXT_6 = 0
        pvt_EXT_7 = 0
        ' H1_EN to H4_EN default to 1 while H_EN below defaults to 0. V1_EN to V4_EN and V_EN
        ' follow the same pattern.
        pvt_H1_EN = 1
        pvt_H2_EN = 1
        pvt_H3_EN = 1
        pvt_H4_EN = 1
        ' 1023 is &H3FF, all ten low bits set. VLUT_PTR gets the same value.
        pvt_HLUT_PTR = 1023
        ' HLUT_TRN is 0 even though HLUT_PTR is at its all-ones value. All four HTX PDET enables
        ' are 0, like the four VTX PDET enables further down.
        pvt_HLUT_TRN = 0
        pvt_HTX1_PDET_EN = 0
        pvt_HTX2_PDET_EN = 0
        pvt_HTX3_PDET_EN = 0
        pvt_HTX4_PDET_EN = 0
        pvt_H_EN = 0
        pvt_H_TRN = 0
        ' These four test and ID fields start at 0. IDC_TEST sorts before ID_CLASS because "C"
        ' comes before "_" in ASCII.
        pvt_IDC_TEST = 0
        pvt_ID_CLASS = 0
        pvt_ID_FREQ = 0
        pvt_IO_TEST = 0
        ' The only Boolean in this list. Every other default is numeric.
        pvt_LNA_SW_GPIO_STATE = False
        ' LSB_SEL, MBIAS_EN and METAL_REV all start at 0.
        pvt_LSB_SEL = 0
        pvt_MBIAS_EN = 0
        pvt_METAL_REV = 0
        ' OSC_EN is 0 while OSC_FREQ is 2. Among the OTP fields, only OTP_CUR and OTP_POR are 1.
        ' EN, PROG, READ, RW_ADDRESS and WR_BIT are all 0.
        pvt_OSC_EN = 0
        pvt_OSC_FREQ = 2
        pvt_OTP_CUR = 1
        pvt_OTP_EN = 0
        pvt_OTP_POR = 1
        pvt_OTP_PROG = 0
        pvt_OTP_READ = 0
        pvt_OTP_RW_ADDRESS = 0
        pvt_OTP_WR_BIT = 0
        ' All three PCM fields start at 0, as do the three RSV_PCM_DATA fields later on.
        pvt_PCM_CH_SEL = 0
        pvt_PCM_CLK_DIV = 0
        pvt_PCM_START = 0
        ' The PDETH and PDETV groups have matching defaults: AMPEN 0, ATEST 2 and RANGE 2. Change
        ' them as a pair if the two sides should stay alike.
        pvt_PDETH_AMPEN = 0
        pvt_PDETH_ATEST = 2
        pvt_PDETH_RANGE = 2
        pvt_PDETV_AMPEN = 0
        pvt_PDETV_ATEST = 2
        pvt_PDETV_RANGE = 2
        ' PDREF_H1 to PDREF_H4 and PDREF_V1 to PDREF_V4 are eight fields, all 0.
        pvt_PDREF_H1 = 0
        pvt_PDREF_H2 = 0
        pvt_PDREF_H3 = 0
        pvt_PDREF_H4 = 0
        pvt_PDREF_V1 = 0
        pvt_PDREF_V2 = 0
        pvt_PDREF_V3 = 0
        pvt_PDREF_V4 = 0
        ' The two CTRL fields are both 4 and the two PROF fields are both 1, but PD_BIAS_EN is 0.
        ' PD_DIFF_MODE is 0 as well.
        pvt_PD_BIAS_BUF_CTRL = 4
        pvt_PD_BIAS_BUF_PROF = 1
        pvt_PD_BIAS_CTRL = 4
        pvt_PD_BIAS_EN = 0
        pvt_PD_BIAS_PROF = 1
        pvt_PD_DIFF_MODE = 0
        ' PD_H1 to PD_H4 and PD_V1 to PD_V4, eight fields, are all 0.
        pvt_PD_H1 = 0
        pvt_PD_H2 = 0
        pvt_PD_H3 = 0
        pvt_PD_H4 = 0
        pvt_PD_V1 = 0
        pvt_PD_V2 = 0
        pvt_PD_V3 = 0
        pvt_PD_V4 = 0
        ' PTADJ is 6 and PTAT2_SLOPE is 4. RESET starts at 0.
        pvt_PTADJ = 6
        pvt_PTAT2_SLOPE = 4
        pvt_RESET = 0
        ' Every field whose name starts with RSV_ is set to 0, from here through RSV_VLUT. This
        ' includes the 32 RSV_DATA_ADC fields, which follow the same string sort as the ADC_DONE
        ' set.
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
        ' Each of the four RXH channel biases is 2. The TXH channel biases further down are 4.
        pvt_RXH_CH_BIAS_1 = 2
        pvt_RXH_CH_BIAS_2 = 2
        pvt_RXH_CH_BIAS_3 = 2
        pvt_RXH_CH_BIAS_4 = 2
        ' The GAIN_CORR default of 3 is the same for all four blocks: RXH, RXV, TXH and TXV.
        pvt_RXH_GAIN_CORR = 3
        ' 255 is the code the Rx gain table gives for step 30, which matches the RXH_VGA_LUT_VALUE
        ' defaults of 30 below.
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
        ' Both LNA stages are enabled with PT 1. LNA1 has bias 5 and LNA2 has bias 3.
        pvt_RXH_LNA1_BIAS = 5
        pvt_RXH_LNA1_EN = 1
        pvt_RXH_LNA1_PT = 1
        pvt_RXH_LNA2_BIAS = 3
        pvt_RXH_LNA2_EN = 1
        pvt_RXH_LNA2_PT = 1
        ' The phase correction and the four per-channel phase controls all start at 0. The TXH and
        ' TXV blocks use the same zeros.
        pvt_RXH_PHASE_CORR = 0
        pvt_RXH_PHASE_CTRL_1 = 0
        pvt_RXH_PHASE_CTRL_2 = 0
        pvt_RXH_PHASE_CTRL_3 = 0
        pvt_RXH_PHASE_CTRL_4 = 0
        ' The PS stage is enabled with bias 4 and PT 1. The VGA stage is also enabled with bias 4.
        pvt_RXH_PS_BIAS = 4
        pvt_RXH_PS_CORR = 0
        pvt_RXH_PS_EN = 1
        pvt_RXH_PS_PT = 1
        pvt_RXH_VGA_BIAS = 4
        pvt_RXH_VGA_EN = 1
        ' 30 is the highest key of the Rx gain table. Its code, 255, matches the RXH_GAIN_CTRL
        ' defaults above.
        pvt_RXH_VGA_LUT_VALUE_1 = 30
        pvt_RXH_VGA_LUT_VALUE_2 = 30
        pvt_RXH_VGA_LUT_VALUE_3 = 30
        pvt_RXH_VGA_LUT_VALUE_4 = 30
        ' VGA_PT is 0, while the LNA and PS stages of this block have PT 1.
        pvt_RXH_VGA_PT = 0
        ' The RXV block repeats the RXH block value for value, including gain control 255 and VGA
        ' LUT value 30.
        pvt_RXV_CH_BIAS_1 = 2
        pvt_RXV_CH_BIAS_2 = 2
        pvt_RXV_CH_BIAS_3 = 2
        pvt_RXV_CH_BIAS_4 = 2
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
        ' SCTAT_CTRL is 8 while SCTAT_EN and SCTAT_TRIM are 0. SA_IDX and SCAN_MODE start at 0.
        pvt_SA_IDX = 0
        pvt_SCAN_MODE = 0
        pvt_SCTAT_CTRL = 8
        pvt_SCTAT_EN = 0
        pvt_SCTAT_TRIM = 0
        ' Every SHIFTREG and SRAM field is 0, including SRAM_CRC, unlike CRC_RESULT, which starts
        ' at 65535.
        pvt_SHIFTREG_ADDR_EN = 0
        pvt_SHIFTREG_ADDR_PROG = 0
        pvt_SRAM_CRC = 0
        pvt_SRAM_DONE = 0
        pvt_SRAM_ERR = 0
        pvt_SRAM_INIT = 0
        pvt_SRAM_SEL = 0
        pvt_STROBE_PROG = 0
        ' SW_BIAS_H and SW_BIAS_V share the value 3.
        pvt_SW_BIAS_H = 3
        pvt_SW_BIAS_V = 3
        ' The core sensor and the eight per-channel TSENSE fields, along with the three TSENS
        ' control fields, all start at 0.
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
        ' Each of the four TXH channel biases is 4, twice the Rx channel bias default of 2.
        pvt_TXH_CH_BIAS_1 = 4
        pvt_TXH_CH_BIAS_2 = 4
        pvt_TXH_CH_BIAS_3 = 4
        pvt_TXH_CH_BIAS_4 = 4
        ' The DA stage is enabled with PT 1. Its bias and cascode bias are both 6, INPUTCTUNE is
        ' 1, and the other two tune fields are 0.
        pvt_TXH_DA_BIAS = 6
        pvt_TXH_DA_CASCBIAS = 6
        pvt_TXH_DA_EN = 1
        pvt_TXH_DA_INPUTCTUNE = 1
        pvt_TXH_DA_INPUTRTUNE = 0
        pvt_TXH_DA_INTERCTUNE = 0
        pvt_TXH_DA_PT = 1
        pvt_TXH_GAIN_CORR = 3
        ' The gain control is 255 on all four channels, the same as in the Rx blocks. Here it sits
        ' beside a VGA LUT value of 63, not 30.
        pvt_TXH_GAIN_CTRL_1 = 255
        pvt_TXH_GAIN_CTRL_2 = 255
        pvt_TXH_GAIN_CTRL_3 = 255
        pvt_TXH_GAIN_CTRL_4 = 255
        ' Tx gain mode defaults to 1, whereas every Rx gain mode above defaults to 0.
        pvt_TXH_GAIN_MODE_1 = 1
        pvt_TXH_GAIN_MODE_2 = 1
        pvt_TXH_GAIN_MODE_3 = 1
        pvt_TXH_GAIN_MODE_4 = 1
        ' PA_BIAS is 7, the largest default of any field named with BIAS in this method. PA_BIASR
        ' is 3, PA_CASCBIAS is 6, and PA_CASCCAP is 0.
        pvt_TXH_PA_BG = 1
        pvt_TXH_PA_BIAS = 7
        pvt_TXH_PA_BIASR = 3
        pvt_TXH_PA_CASCBIAS = 6
        pvt_TXH_PA_CASCCAP = 0
        pvt_TXH_PA_EN = 1
        pvt_TXH_PA_FB = 1
        pvt_TXH_PHASE_CORR = 0
        pvt_TXH_PHASE_CTRL_1 = 0
        pvt_TXH_PHASE_CTRL_2 = 0
        pvt_TXH_PHASE_CTRL_3 = 0
        pvt_TXH_PHASE_CTRL_4 = 0
        ' The Tx PS stage copies the Rx PS defaults: bias 4, enabled and PT 1. PS_CORR is 0.
        pvt_TXH_PS_BIAS = 4
        pvt_TXH_PS_CORR = 0
        pvt_TXH_PS_EN = 1
        pvt_TXH_PS_PT = 1
        ' VGA1 has bias 4 and PT 1, while VGA2 has bias 5 and PT 0. Both are enabled.
        pvt_TXH_VGA1_BIAS = 4
        pvt_TXH_VGA1_EN = 1
        pvt_TXH_VGA1_PT = 1
        pvt_TXH_VGA2_BIAS = 5
        pvt_TXH_VGA2_EN = 1
        pvt_TXH_VGA2_PT = 0
        ' 63 is &H3F, all six low bits set. It is not a key of the Rx gain table, which stops at
        ' 30.
        pvt_TXH_VGA_LUT_VALUE_1 = 63
        pvt_TXH_VGA_LUT_VALUE_2 = 63
        pvt_TXH_VGA_LUT_VALUE_3 = 63
        pvt_TXH_VGA_LUT_VALUE_4 = 63
        ' The TXV block repeats the TXH block value for value.
        pvt_TXV_CH_BIAS_1 = 4
        pvt_TXV_CH_BIAS_2 = 4
        pvt_TXV_CH_BIAS_3 = 4
        pvt_TXV_CH_BIAS_4 = 4
        pvt_TXV_DA_BIAS = 6
        pvt_TXV_DA_CASCBIAS = 6
        pvt_TXV_DA_EN = 1
        pvt_TXV_DA_INPUTCTUNE = 1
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
        pvt_TXV_PA_CASCBIAS = 6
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
        pvt_V1_EN = 1
        pvt_V2_EN = 1
        pvt_V3_EN = 1
        pvt_V4_EN = 1
        ' VARIANTS starts at 0 and VBG_SEL at 1.
        pvt_VARIANTS = 0
        pvt_VBG_SEL = 1
        pvt_VLUT_PTR = 1023
        pvt_VLUT_TRN = 0
        ' The four VTX PDET enables, V_EN and V_TRN are all 0, mirroring the H-side fields.
        pvt_VTX1_PDET_EN = 0
        pvt_VTX2_PDET_EN = 0
        pvt_VTX3_PDET_EN = 0
        pvt_VTX4_PDET_EN = 0
        pvt_V_EN = 0
        pvt_V_TRN = 0
    End Sub

#End Region 'Device Defaults after a power cycle


End Class 'F5xx8
