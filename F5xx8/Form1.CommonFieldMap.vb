' Fills four control-name lookup tables that connect the form's controls to named register fields
' and to one another. The main table maps each control's name string to a list of field names. The
' other three tables hold pairs of controls that share a field, controls whose fields are listed
' as read-only, and pairs of controls that are kept in step. Every key is a plain string that must
' match a control's Name exactly, because nothing at compile time ties the text to a real control.
' The method clears two of the tables before filling them, so it can be called again to rebuild
' them.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Initialize the dictionary that maps control names to their associated registers
    ''' </summary>
    Private Sub defineDutControlToFieldNamesCommon()
        ' Clearing first means a repeat call starts from an empty table. Without it, pairs defined
        ' by an earlier call would stay in the table even if they were later removed from this
        ' list.
        controlDictionaryDuplicates.Clear()
        ' Each duplicate pair is entered in both directions, so a lookup works from either
        ' control. For example, chkLblOscEn finds chkLblOscEn2 and chkLblOscEn2 finds chkLblOscEn.
        ' If you add a pair, add both directions, or the link will only work one way.
        controlDictionaryDuplicates("chkLblOscEn") = New List(Of String) From {"chkLblOscEn2"}
        controlDictionaryDuplicates("chkLblOscEn2") = New List(Of String) From {"chkLblOscEn"}
        ' The two master-bias controls form a symmetric pair like the oscillator pair. Both are
        ' also mapped to MBIAS_EN in the field table below, so the pairing matches a shared field.
        controlDictionaryDuplicates("chkLblMasterBiasEn") = New List(Of String) From {"chkMasterBiasEn"}
        controlDictionaryDuplicates("chkMasterBiasEn") = New List(Of String) From {"chkLblMasterBiasEn"}
        ' Only this table and the duplicates table are cleared here. The read-only and sync tables
        ' further down are filled without a Clear, so keys placed in them elsewhere remain.
        ' Indexer assignment adds a key or replaces the list stored under it, so it never fails on
        ' a key that is already present.
        controlDictionaryToField.Clear()
        ' Every value is a list, even though each entry in this method holds exactly one field
        ' name. The list shape lets a single control name more than one field without changing the
        ' table's type.
        controlDictionaryToField("nudSaIndex") = New List(Of String) From {"SA_IDX"}
        controlDictionaryToField("cmbStrobeProg") = New List(Of String) From {"STROBE_PROG"}
        ' These two checkboxes carry the H_EN and V_EN enables, which correspond to the H and V
        ' prefixes used by the field groups further down.
        controlDictionaryToField("chkLblHEn") = New List(Of String) From {"H_EN"}
        controlDictionaryToField("chkLblVEn") = New List(Of String) From {"V_EN"}
        ' The immediate-write checkbox maps to REGISTER_LOAD_IMMEDIATE. The control name and the
        ' field name do not share wording, so a text search for one will not find the other.
        controlDictionaryToField("chkLblImmWriteEn") = New List(Of String) From {"REGISTER_LOAD_IMMEDIATE"}
        ' The V lookup table pointer is followed by its four channel enables, listed from channel
        ' 4 down to 1. Entry order has no effect on lookups, which go by key.
        controlDictionaryToField("nudVlutTablePointer") = New List(Of String) From {"VLUT_PTR"}
        controlDictionaryToField("chkLblVlutCh4En") = New List(Of String) From {"V4_EN"}
        controlDictionaryToField("chkLblVlutCh3En") = New List(Of String) From {"V3_EN"}
        controlDictionaryToField("chkLblVlutCh2En") = New List(Of String) From {"V2_EN"}
        controlDictionaryToField("chkLblVlutCh1En") = New List(Of String) From {"V1_EN"}
        ' The H lookup table group mirrors the V group above it: a pointer, then channel enables
        ' for 4 down to 1.
        controlDictionaryToField("nudHlutTablePointer") = New List(Of String) From {"HLUT_PTR"}
        controlDictionaryToField("chkLblHlutCh4En") = New List(Of String) From {"H4_EN"}
        controlDictionaryToField("chkLblHlutCh3En") = New List(Of String) From {"H3_EN"}
        controlDictionaryToField("chkLblHlutCh2En") = New List(Of String) From {"H2_EN"}
        controlDictionaryToField("chkLblHlutCh1En") = New List(Of String) From {"H1_EN"}
        controlDictionaryToField("chkLblHlutCh1En") = New List(Of String) From {"H1_EN"}
        ' The SCTAT settings are two numeric controls plus an enable checkbox.
        controlDictionaryToField("nudSctatBiasCtrl") = New List(Of String) From {"SCTAT_CTRL"}
        controlDictionaryToField("nudSctatTrim") = New List(Of String) From {"SCTAT_TRIM"}
        controlDictionaryToField("chkLblSctatEnable") = New List(Of String) From {"SCTAT_EN"}
        ' The numeric PTAT adjust controls and the bandgap-select checkbox map to fields whose
        ' names are shortened forms of the control names: PTAT2_SLOPE, PTADJ and VBG_SEL.
        controlDictionaryToField("nudPtatSquaredAdjust") = New List(Of String) From {"PTAT2_SLOPE"}
        controlDictionaryToField("nudPtatAdjust") = New List(Of String) From {"PTADJ"}
        controlDictionaryToField("chkLblBgSelect") = New List(Of String) From {"VBG_SEL"}
        ' This is the second field-table entry that gives two controls the same field. Both
        ' chkLblMasterBiasEn and chkMasterBiasEn resolve to MBIAS_EN. That agrees with their entry
        ' in the duplicates table, so a change to one of these entries needs the matching change
        ' in that table.
        controlDictionaryToField("chkLblMasterBiasEn") = New List(Of String) From {"MBIAS_EN"}
        controlDictionaryToField("chkMasterBiasEn") = New List(Of String) From {"MBIAS_EN"}
        ' The combo box maps to TSENS_SEL and the checkbox maps to TSENS_EN. The combo box's name
        ' contains "Enable", but the field it drives is the select field.
        controlDictionaryToField("cmbTempSenseCoreEnable") = New List(Of String) From {"TSENS_SEL"}
        controlDictionaryToField("chkLblTxTempSensEn") = New List(Of String) From {"TSENS_EN"}
        ' There are eight power-detect enables, with the H channels first and then the V channels,
        ' each from 4 down to 1. Note that the digit sits at the end of the control name but
        ' inside the field name; for example, chkLblTxPdetEnH4 maps to HTX4_PDET_EN.
        controlDictionaryToField("chkLblTxPdetEnH4") = New List(Of String) From {"HTX4_PDET_EN"}
        controlDictionaryToField("chkLblTxPdetEnH3") = New List(Of String) From {"HTX3_PDET_EN"}
        controlDictionaryToField("chkLblTxPdetEnH2") = New List(Of String) From {"HTX2_PDET_EN"}
        controlDictionaryToField("chkLblTxPdetEnH1") = New List(Of String) From {"HTX1_PDET_EN"}
        controlDictionaryToField("chkLblTxPdetEnV4") = New List(Of String) From {"VTX4_PDET_EN"}
        controlDictionaryToField("chkLblTxPdetEnV3") = New List(Of String) From {"VTX3_PDET_EN"}
        controlDictionaryToField("chkLblTxPdetEnV2") = New List(Of String) From {"VTX2_PDET_EN"}
        controlDictionaryToField("chkLblTxPdetEnV1") = New List(Of String) From {"VTX1_PDET_EN"}
        ' These four numeric controls and one checkbox cover the power-detect bias fields. The
        ' field names use the shortened form PD_BIAS_.
        controlDictionaryToField("nudPdetBiasBufProfile") = New List(Of String) From {"PD_BIAS_BUF_PROF"}
        controlDictionaryToField("nudPdetBiasBufCtrl") = New List(Of String) From {"PD_BIAS_BUF_CTRL"}
        controlDictionaryToField("nudPdetBiasProfile") = New List(Of String) From {"PD_BIAS_PROF"}
        controlDictionaryToField("nudPdetPdetBiasCtrl") = New List(Of String) From {"PD_BIAS_CTRL"}
        controlDictionaryToField("chkLblPdetBiasEn") = New List(Of String) From {"PD_BIAS_EN"}
        ' The temperature-sensor chopper enable is listed here, away from the other TSENS entries,
        ' but placement does not change lookups.
        controlDictionaryToField("chkLblTsensChopperEn") = New List(Of String) From {"TSENS_CHOPPER_EN"}
        ' There are four SRAM checkboxes, and each maps to the field of the same wording.
        controlDictionaryToField("chkLblSramSelect") = New List(Of String) From {"SRAM_SEL"}
        controlDictionaryToField("chkLblSramCRC") = New List(Of String) From {"SRAM_CRC"}
        controlDictionaryToField("chkLblSramBist") = New List(Of String) From {"SRAM_BIST"}
        controlDictionaryToField("chkLblSramInit") = New List(Of String) From {"SRAM_INIT"}
        ' The ADC-enable checkboxes make up 32 entries: EXT 7 to 1 (seven), then TSENSE for H4 to
        ' H1, V4 to V1 and CORE (nine), then PDREF (eight), then PD (eight). Each control name
        ' ends in the same suffix as its field; for example, chkAdcEnPdetRefV2 maps to PDREF_V2.
        controlDictionaryToField("chkAdcEnExt7") = New List(Of String) From {"EXT_7"}
        controlDictionaryToField("chkAdcEnExt6") = New List(Of String) From {"EXT_6"}
        controlDictionaryToField("chkAdcEnExt5") = New List(Of String) From {"EXT_5"}
        controlDictionaryToField("chkAdcEnExt4") = New List(Of String) From {"EXT_4"}
        controlDictionaryToField("chkAdcEnExt3") = New List(Of String) From {"EXT_3"}
        controlDictionaryToField("chkAdcEnExt2") = New List(Of String) From {"EXT_2"}
        controlDictionaryToField("chkAdcEnExt1") = New List(Of String) From {"EXT_1"}
        controlDictionaryToField("chkAdcEnTsenseH4") = New List(Of String) From {"TSENSE_H4"}
        controlDictionaryToField("chkAdcEnTsenseH3") = New List(Of String) From {"TSENSE_H3"}
        controlDictionaryToField("chkAdcEnTsenseH2") = New List(Of String) From {"TSENSE_H2"}
        controlDictionaryToField("chkAdcEnTsenseH1") = New List(Of String) From {"TSENSE_H1"}
        controlDictionaryToField("chkAdcEnTsenseV4") = New List(Of String) From {"TSENSE_V4"}
        controlDictionaryToField("chkAdcEnTsenseV3") = New List(Of String) From {"TSENSE_V3"}
        controlDictionaryToField("chkAdcEnTsenseV2") = New List(Of String) From {"TSENSE_V2"}
        controlDictionaryToField("chkAdcEnTsenseV1") = New List(Of String) From {"TSENSE_V1"}
        controlDictionaryToField("chkAdcEnTsenseCore") = New List(Of String) From {"TSENSE_CORE"}
        controlDictionaryToField("chkAdcEnPdetRefH4") = New List(Of String) From {"PDREF_H4"}
        controlDictionaryToField("chkAdcEnPdetRefH3") = New List(Of String) From {"PDREF_H3"}
        controlDictionaryToField("chkAdcEnPdetRefH2") = New List(Of String) From {"PDREF_H2"}
        controlDictionaryToField("chkAdcEnPdetRefH1") = New List(Of String) From {"PDREF_H1"}
        controlDictionaryToField("chkAdcEnPdetRefV4") = New List(Of String) From {"PDREF_V4"}
        controlDictionaryToField("chkAdcEnPdetRefV3") = New List(Of String) From {"PDREF_V3"}
        controlDictionaryToField("chkAdcEnPdetRefV2") = New List(Of String) From {"PDREF_V2"}
        controlDictionaryToField("chkAdcEnPdetRefV1") = New List(Of String) From {"PDREF_V1"}
        controlDictionaryToField("chkAdcEnPdetH4") = New List(Of String) From {"PD_H4"}
        controlDictionaryToField("chkAdcEnPdetH3") = New List(Of String) From {"PD_H3"}
        controlDictionaryToField("chkAdcEnPdetH2") = New List(Of String) From {"PD_H2"}
        controlDictionaryToField("chkAdcEnPdetH1") = New List(Of String) From {"PD_H1"}
        controlDictionaryToField("chkAdcEnPdetV4") = New List(Of String) From {"PD_V4"}
        controlDictionaryToField("chkAdcEnPdetV3") = New List(Of String) From {"PD_V3"}
        controlDictionaryToField("chkAdcEnPdetV2") = New List(Of String) From {"PD_V2"}
        controlDictionaryToField("chkAdcEnPdetV1") = New List(Of String) From {"PD_V1"}
        ' The IDC test select and the differential-mode checkbox are single mappings that sit
        ' between the ADC-enable block and the oscillator entries.
        controlDictionaryToField("cmbIdcTestSelect") = New List(Of String) From {"IDC_TEST"}
        controlDictionaryToField("chkLblPdetDiffMode") = New List(Of String) From {"PD_DIFF_MODE"}
        controlDictionaryToField("cmbOscFreqSelect") = New List(Of String) From {"OSC_FREQ"}
        ' Both oscillator-enable checkboxes resolve to OSC_EN. This matches their symmetric pair
        ' in the duplicates table.
        controlDictionaryToField("chkLblOscEn") = New List(Of String) From {"OSC_EN"}
        controlDictionaryToField("chkLblOscEn2") = New List(Of String) From {"OSC_EN"}
        controlDictionaryToField("cmbAoutSelect") = New List(Of String) From {"AOUT_SEL"}
        controlDictionaryToField("chkLblAoutEn") = New List(Of String) From {"AOUT_EN"}
        ' These are ADC configuration entries. The clock controls map to BASE_CLK_CTRL,
        ' ADC_CLK_HIGH and ADC_CLK_LOW. The averages combo box maps to ADC_AVG.
        controlDictionaryToField("chkLblAdcLsbSel") = New List(Of String) From {"LSB_SEL"}
        controlDictionaryToField("chkLblAdcChopperEn") = New List(Of String) From {"CHOPPER_EN"}
        controlDictionaryToField("chkLblAdcIx2") = New List(Of String) From {"ADC_I_X2"}
        controlDictionaryToField("chkLblAdcStart") = New List(Of String) From {"ADC_START"}
        controlDictionaryToField("cmbAdcClockAverages") = New List(Of String) From {"ADC_AVG"}
        controlDictionaryToField("nudAdcClockBase") = New List(Of String) From {"BASE_CLK_CTRL"}
        controlDictionaryToField("nudAdcClockHigh") = New List(Of String) From {"ADC_CLK_HIGH"}
        controlDictionaryToField("nudAdcClockLow") = New List(Of String) From {"ADC_CLK_LOW"}
        ' The PCM group has a clock divider, a channel select, a start checkbox and three data
        ' controls.
        controlDictionaryToField("nudPcmClkDiv") = New List(Of String) From {"PCM_CLK_DIV"}
        controlDictionaryToField("cmbPcmChSelect") = New List(Of String) From {"PCM_CH_SEL"}
        controlDictionaryToField("chkLblPcmStart") = New List(Of String) From {"PCM_START"}
        ' Each PCM data control is entered in the field table and also, under the same key and
        ' field, in the read-only table. It therefore still resolves to its field, and it is also
        ' marked as read-only. A new read-only control needs both lines.
        controlDictionaryToField("nudPcmData1") = New List(Of String) From {"DATA_CH1"}
        controlDictionaryReadOnlyFields("nudPcmData1") = New List(Of String) From {"DATA_CH1"}
        controlDictionaryToField("nudPcmData2") = New List(Of String) From {"DATA_CH2"}
        controlDictionaryReadOnlyFields("nudPcmData2") = New List(Of String) From {"DATA_CH2"}
        controlDictionaryToField("nudPcmData3") = New List(Of String) From {"DATA_CH3"}
        controlDictionaryReadOnlyFields("nudPcmData3") = New List(Of String) From {"DATA_CH3"}
        ' The V-side transmit block starts here. Each control name ends in V, and each field name
        ' starts with TXV_, apart from the switch-bias and power-detect entries. The H block that
        ' follows uses the same controls with H and TXH_.
        controlDictionaryToField("chkLblTxPaEnV") = New List(Of String) From {"TXV_PA_EN"}
        controlDictionaryToField("chkLblTxDrvEnV") = New List(Of String) From {"TXV_DA_EN"}
        controlDictionaryToField("chkLblTxPsEnV") = New List(Of String) From {"TXV_PS_EN"}
        controlDictionaryToField("chkLblTxVga2EnV") = New List(Of String) From {"TXV_VGA2_EN"}
        controlDictionaryToField("chkLblTxVga1EnV") = New List(Of String) From {"TXV_VGA1_EN"}
        controlDictionaryToField("nudTxPaRcFeedbackEnV") = New List(Of String) From {"TXV_PA_FB"}
        controlDictionaryToField("nudTxPaBiasResV") = New List(Of String) From {"TXV_PA_BIASR"}
        controlDictionaryToField("nudTxPaCascadeCapV") = New List(Of String) From {"TXV_PA_CASCCAP"}
        controlDictionaryToField("chkLblTxPaBandgapSelectV") = New List(Of String) From {"TXV_PA_BG"}
        controlDictionaryToField("nudTxPaCascadeBiasV") = New List(Of String) From {"TXV_PA_CASCBIAS"}
        controlDictionaryToField("nudTxPaBiasV") = New List(Of String) From {"TXV_PA_BIAS"}
        ' The checkbox named InputResEn maps to a field that ends in INPUTRTUNE. The two bandgap
        ' checkboxes map to fields ending in PT and BG. Go by the field strings, not the control
        ' wording.
        controlDictionaryToField("chkLblTxDaInputResEnV") = New List(Of String) From {"TXV_DA_INPUTRTUNE"}
        controlDictionaryToField("nudTxDaInterCapTuneV") = New List(Of String) From {"TXV_DA_INTERCTUNE"}
        controlDictionaryToField("nudTxDaInputCapTuneV") = New List(Of String) From {"TXV_DA_INPUTCTUNE"}
        controlDictionaryToField("chkLblTxDaBandgapSelV") = New List(Of String) From {"TXV_DA_PT"}
        controlDictionaryToField("nudTxDaCascadeBiasV") = New List(Of String) From {"TXV_DA_CASCBIAS"}
        controlDictionaryToField("nudTxDaBiasV") = New List(Of String) From {"TXV_DA_BIAS"}
        controlDictionaryToField("chkLblTxPsPtatSelV") = New List(Of String) From {"TXV_PS_PT"}
        controlDictionaryToField("nudTxPsBiasV") = New List(Of String) From {"TXV_PS_BIAS"}
        controlDictionaryToField("chkLblTxVga2PtatSelV") = New List(Of String) From {"TXV_VGA2_PT"}
        controlDictionaryToField("nudTxVga2BiasV") = New List(Of String) From {"TXV_VGA2_BIAS"}
        controlDictionaryToField("chkLblTxVga1PtatSelV") = New List(Of String) From {"TXV_VGA1_PT"}
        controlDictionaryToField("nudTxVga1BiasV") = New List(Of String) From {"TXV_VGA1_BIAS"}
        ' The switch bias puts its side letter at the end, as in SW_BIAS_V. The power-detect
        ' fields put it after PDET, as in PDETV_. Neither follows the TXV_ prefix pattern.
        controlDictionaryToField("nudSwBiasV") = New List(Of String) From {"SW_BIAS_V"}
        controlDictionaryToField("nudTxPhaseSetCorrV") = New List(Of String) From {"TXV_PHASE_CORR"}
        controlDictionaryToField("nudTxGainCorrV") = New List(Of String) From {"TXV_GAIN_CORR"}
        controlDictionaryToField("nudTxPdetATestV") = New List(Of String) From {"PDETV_ATEST"}
        controlDictionaryToField("nudTxPdetRangeV") = New List(Of String) From {"PDETV_RANGE"}
        controlDictionaryToField("chkLblTxPdetAmpEnV") = New List(Of String) From {"PDETV_AMPEN"}
        ' The H-side transmit block is listed in the same order as the V block up to the channel
        ' biases. The gain and phase corrections come in the opposite order from the V side, and
        ' the power-detect entries are reversed, but lookups do not depend on order.
        controlDictionaryToField("chkLblTxPaEnH") = New List(Of String) From {"TXH_PA_EN"}
        controlDictionaryToField("chkLblTxDrvEnH") = New List(Of String) From {"TXH_DA_EN"}
        controlDictionaryToField("chkLblTxPsEnH") = New List(Of String) From {"TXH_PS_EN"}
        controlDictionaryToField("chkLblTxVga2EnH") = New List(Of String) From {"TXH_VGA2_EN"}
        controlDictionaryToField("chkLblTxVga1EnH") = New List(Of String) From {"TXH_VGA1_EN"}
        controlDictionaryToField("nudTxPaRcFeedbackEnH") = New List(Of String) From {"TXH_PA_FB"}
        controlDictionaryToField("nudTxPaBiasResH") = New List(Of String) From {"TXH_PA_BIASR"}
        controlDictionaryToField("nudTxPaCascadeCapH") = New List(Of String) From {"TXH_PA_CASCCAP"}
        controlDictionaryToField("chkLblTxPaBandgapSelectH") = New List(Of String) From {"TXH_PA_BG"}
        controlDictionaryToField("nudTxPaCascadeBiasH") = New List(Of String) From {"TXH_PA_CASCBIAS"}
        controlDictionaryToField("nudTxPaBiasH") = New List(Of String) From {"TXH_PA_BIAS"}
        controlDictionaryToField("chkLblTxDaInputResEnH") = New List(Of String) From {"TXH_DA_INPUTRTUNE"}
        controlDictionaryToField("nudTxDaInterCapTuneH") = New List(Of String) From {"TXH_DA_INTERCTUNE"}
        controlDictionaryToField("nudTxDaInputCapTuneH") = New List(Of String) From {"TXH_DA_INPUTCTUNE"}
        controlDictionaryToField("chkLblTxDaBandgapSelH") = New List(Of String) From {"TXH_DA_PT"}
        controlDictionaryToField("nudTxDaCascadeBiasH") = New List(Of String) From {"TXH_DA_CASCBIAS"}
        controlDictionaryToField("nudTxDaBiasH") = New List(Of String) From {"TXH_DA_BIAS"}
        controlDictionaryToField("chkLblTxPsPtatSelH") = New List(Of String) From {"TXH_PS_PT"}
        controlDictionaryToField("nudTxPsBiasH") = New List(Of String) From {"TXH_PS_BIAS"}
        controlDictionaryToField("chkLblTxVga2PtatSelH") = New List(Of String) From {"TXH_VGA2_PT"}
        controlDictionaryToField("nudTxVga2BiasH") = New List(Of String) From {"TXH_VGA2_BIAS"}
        controlDictionaryToField("chkLblTxVga1PtatSelH") = New List(Of String) From {"TXH_VGA1_PT"}
        controlDictionaryToField("nudTxVga1BiasH") = New List(Of String) From {"TXH_VGA1_BIAS"}
        controlDictionaryToField("nudTxGainCorrH") = New List(Of String) From {"TXH_GAIN_CORR"}
        controlDictionaryToField("nudTxPhaseSetCorrH") = New List(Of String) From {"TXH_PHASE_CORR"}
        ' The phase-shifter corrections for both sides are listed together here. The V entry sits
        ' in the H block, but it still maps to its own TXV_PS_CORR field.
        controlDictionaryToField("nudTxVgaPsCorrH") = New List(Of String) From {"TXH_PS_CORR"}
        controlDictionaryToField("nudTxVgaPsCorrV") = New List(Of String) From {"TXV_PS_CORR"}
        controlDictionaryToField("chkLblTxPdetAmpEnH") = New List(Of String) From {"PDETH_AMPEN"}
        controlDictionaryToField("nudTxPdetRangeH") = New List(Of String) From {"PDETH_RANGE"}
        controlDictionaryToField("nudTxPdetATestH") = New List(Of String) From {"PDETH_ATEST"}
        controlDictionaryToField("nudSwBiasH") = New List(Of String) From {"SW_BIAS_H"}
        ' The per-channel gain and phase set controls for V channels 1 to 4 map to TXV_GAIN_CTRL_n
        ' and TXV_PHASE_CTRL_n. The channel number in the control name and the field name is the
        ' same; for example, zalnoriaTrkTxPhaseSetV3 maps to TXV_PHASE_CTRL_3.
        controlDictionaryToField("zalnoriaTrkTxGainSetV1") = New List(Of String) From {"TXV_GAIN_CTRL_1"}
        controlDictionaryToField("zalnoriaTrkTxGainSetV2") = New List(Of String) From {"TXV_GAIN_CTRL_2"}
        controlDictionaryToField("zalnoriaTrkTxGainSetV3") = New List(Of String) From {"TXV_GAIN_CTRL_3"}
        controlDictionaryToField("zalnoriaTrkTxGainSetV4") = New List(Of String) From {"TXV_GAIN_CTRL_4"}
        controlDictionaryToField("zalnoriaTrkTxPhaseSetV1") = New List(Of String) From {"TXV_PHASE_CTRL_1"}
        controlDictionaryToField("zalnoriaTrkTxPhaseSetV2") = New List(Of String) From {"TXV_PHASE_CTRL_2"}
        controlDictionaryToField("zalnoriaTrkTxPhaseSetV3") = New List(Of String) From {"TXV_PHASE_CTRL_3"}
        controlDictionaryToField("zalnoriaTrkTxPhaseSetV4") = New List(Of String) From {"TXV_PHASE_CTRL_4"}
        ' The gain-mode checkbox and the bias control for each V channel alternate channel by
        ' channel. Each pair shares its channel digit, as in chkLblTxGainModeV2 and nudTxBiasV2
        ' with TXV_GAIN_MODE_2 and TXV_CH_BIAS_2.
        controlDictionaryToField("chkLblTxGainModeV1") = New List(Of String) From {"TXV_GAIN_MODE_1"}
        controlDictionaryToField("nudTxBiasV1") = New List(Of String) From {"TXV_CH_BIAS_1"}
        controlDictionaryToField("chkLblTxGainModeV2") = New List(Of String) From {"TXV_GAIN_MODE_2"}
        controlDictionaryToField("nudTxBiasV2") = New List(Of String) From {"TXV_CH_BIAS_2"}
        controlDictionaryToField("chkLblTxGainModeV3") = New List(Of String) From {"TXV_GAIN_MODE_3"}
        controlDictionaryToField("nudTxBiasV3") = New List(Of String) From {"TXV_CH_BIAS_3"}
        controlDictionaryToField("chkLblTxGainModeV4") = New List(Of String) From {"TXV_GAIN_MODE_4"}
        controlDictionaryToField("nudTxBiasV4") = New List(Of String) From {"TXV_CH_BIAS_4"}
        ' The H-side per-channel gain and phase set controls follow the V pattern, with TXH_ in
        ' place of TXV_.
        controlDictionaryToField("zalnoriaTrkTxGainSetH1") = New List(Of String) From {"TXH_GAIN_CTRL_1"}
        controlDictionaryToField("zalnoriaTrkTxGainSetH2") = New List(Of String) From {"TXH_GAIN_CTRL_2"}
        controlDictionaryToField("zalnoriaTrkTxGainSetH3") = New List(Of String) From {"TXH_GAIN_CTRL_3"}
        controlDictionaryToField("zalnoriaTrkTxGainSetH4") = New List(Of String) From {"TXH_GAIN_CTRL_4"}
        controlDictionaryToField("zalnoriaTrkTxPhaseSetH1") = New List(Of String) From {"TXH_PHASE_CTRL_1"}
        controlDictionaryToField("zalnoriaTrkTxPhaseSetH2") = New List(Of String) From {"TXH_PHASE_CTRL_2"}
        controlDictionaryToField("zalnoriaTrkTxPhaseSetH3") = New List(Of String) From {"TXH_PHASE_CTRL_3"}
        controlDictionaryToField("zalnoriaTrkTxPhaseSetH4") = New List(Of String) From {"TXH_PHASE_CTRL_4"}
        ' The H-side gain modes and channel biases alternate in the same way as the V side, for
        ' channels 1 to 4.
        controlDictionaryToField("chkLblTxGainModeH1") = New List(Of String) From {"TXH_GAIN_MODE_1"}
        controlDictionaryToField("nudTxBiasH1") = New List(Of String) From {"TXH_CH_BIAS_1"}
        controlDictionaryToField("chkLblTxGainModeH2") = New List(Of String) From {"TXH_GAIN_MODE_2"}
        controlDictionaryToField("nudTxBiasH2") = New List(Of String) From {"TXH_CH_BIAS_2"}
        controlDictionaryToField("chkLblTxGainModeH3") = New List(Of String) From {"TXH_GAIN_MODE_3"}
        controlDictionaryToField("nudTxBiasH3") = New List(Of String) From {"TXH_CH_BIAS_3"}
        controlDictionaryToField("chkLblTxGainModeH4") = New List(Of String) From {"TXH_GAIN_MODE_4"}
        controlDictionaryToField("nudTxBiasH4") = New List(Of String) From {"TXH_CH_BIAS_4"}
        ' Sync pairs are entered in both directions, like the duplicate pairs. None of these four
        ' controls has an entry in the field table, so the pairing is their only entry in this
        ' method.
        controlDictionarySyncControls("chkLblTrxVlut") = New List(Of String) From {"chkLblTrxV"}
        controlDictionarySyncControls("chkLblTrxV") = New List(Of String) From {"chkLblTrxVlut"}
        controlDictionarySyncControls("chkLblTrxHlut") = New List(Of String) From {"chkLblTrxH"}
        controlDictionarySyncControls("chkLblTrxH") = New List(Of String) From {"chkLblTrxHlut"}

    End Sub

End Class
