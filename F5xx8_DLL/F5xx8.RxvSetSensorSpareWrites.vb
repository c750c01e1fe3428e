' Builds and writes the packed register values for a per-channel receive set register, four spare
' registers, two sensor control registers and a per-channel transmit bias register. Each Write_
' method finds its register address through a REG_..._ADDR property on meType, reads its source
' fields by name through reflection, masks and shifts each field into its own bit range of a
' 16-bit word, and passes the result to WriteRegister with pvt_REGISTER_LOAD_IMMEDIATE. Each
' method also returns a list of name and value pairs whose first entry is the address under the
' key REGISTER, followed by the field values as read, before masking. The channel-specific methods
' build member names from the channel number, so a channel with no matching member makes the
' reflection lookup return Nothing and the following GetValue call throw. Write_RXV_SET can also
' take its gain from a lookup table and can store the values it wrote in a local LUT.
Imports System.ComponentModel
Imports System.Reflection

Partial Public Class F5xx8
    Implements INotifyPropertyChanged

    'Globally scoped properties  

    Public Overridable Function Write_RXV_SET(ByRef channel As Byte) As List(Of KeyValuePair(Of String, UInt16))

        ' Gain control occupies bits 2 to 7 of the low byte, leaving bits 0 and 1 for the gain
        ' correction in the non-LUT path. So a gain control of 91 (0x5B) masks to 88 (0x58), and a
        ' correction of 2 then gives 90 (0x5A).
        Const MASK_RXV_GAIN_CTRL As UInt32 = &H000000FC
        ' Phase control keeps six bits, 0 to 63. Bits 6 and 7 of the same byte carry the phase
        ' correction, and the whole byte ends up in bits 8 to 15 of the register value.
        Const MASK_RXV_PHASE_CTRL As UInt32 = &H0000003F

        Dim REGISTER As Byte
        Dim VALUE As UInt32

        Dim pvtRxvPhaseCtrl As UInt16
        Dim phaseCtrlField As System.Reflection.FieldInfo
        Dim codes As New List(Of KeyValuePair(Of String, UInt16))

        ' The address property is found by name with the channel number inserted,
        ' case-insensitively and whether public or not, so channel 2 reads REG_RXV_SET_2_ADDR. The
        ' address is listed first so callers can tell which register the following entries belong
        ' to.
        REGISTER = meType.GetProperty(String.Format("REG_RXV_SET_{0}_ADDR", channel), BindingFlags.IgnoreCase Or BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic).GetValue(Me)
        codes.Add(New KeyValuePair(Of String, UInt16)(NameOf(REGISTER), REGISTER))

        'If LUT is enabled pvt_RXV_VGA_LUT_VALUE_(n)=0 to 1023 based on desired gain
        'If LUT is enabled pvt_RXV_VGA_LUT_VALUE_(n) (i.e.pvt_RXV_VGA_LUT_ENABLED) is configured, then a global pvt_RxGainLut array is available to populate pvt_RXV_GAIN_CTRL_(n)=0-63, as well as pvt_RXV_GAIN_CORR=0-3, and pvt_RXV_PHASE_CORR=0-3

        'If LUT is enabled then write the RxGainLut(pvt_RXV_GAIN_CTRL , pvt_RXV_GAIN_CORR) if the LUT value is known
        'Else if LUT is disabled then RXV_GAIN_CTRL including Trim Code
        Dim rxGainFieldValue As UInt32 = 0
        Dim VGA_LUT_VALUE As UInt16
        Dim pvtRxvGainCtrl As UInt16
        If pvt_RX_VGA_LUT_ENABLED Then
            ' The channel's LUT value is only a key into pvt_RxGainLut; the gain that gets written
            ' comes from the table entry.
            VGA_LUT_VALUE = meType.GetField(String.Format("pvt_RXV_VGA_LUT_VALUE_{0}", channel), BindingFlags.IgnoreCase Or BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic).GetValue(Me)
            rxGainFieldValue = 0
            If pvt_RxGainLut.ContainsKey(VGA_LUT_VALUE) Then
                rxGainFieldValue = pvt_RxGainLut.Item(VGA_LUT_VALUE)
                ' The looked-up value is copied back into the channel's gain control field, masked
                ' to bits 2 to 7, before the register is written, so the field keeps it even if
                ' the write later fails. The register itself receives the unmasked table value,
                ' low two bits included.
                meType.GetField(String.Format("pvt_RXV_GAIN_CTRL_{0}", channel), BindingFlags.IgnoreCase Or BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic).SetValue(Me, CUShort(rxGainFieldValue And MASK_RXV_GAIN_CTRL))
            Else
                ' A LUT value with no table entry throws before the gain control field, the
                ' register or the local LUT is touched, and the list built so far is never
                ' returned.
                Throw New Exception("Invalid Rx VGA Lookup Table.")
            End If
            ' The entry is named after the LUT value field but carries the gain taken from the
            ' table, not the key that was looked up.
            codes.Add(New KeyValuePair(Of String, UInt16)(String.Format("pvt_RXV_VGA_LUT_VALUE_{0}", channel), CUShort(rxGainFieldValue)))
        Else
            pvtRxvGainCtrl = meType.GetField(String.Format("pvt_RXV_GAIN_CTRL_{0}", channel), BindingFlags.IgnoreCase Or BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic).GetValue(Me)
            ' Gain correction is ORed into the low bits without a mask of its own; values 0 to 3
            ' stay in bits 0 and 1 below the masked gain control.
            rxGainFieldValue = (pvtRxvGainCtrl And MASK_RXV_GAIN_CTRL) Or pvt_RXV_GAIN_CORR
            ' The list gets the raw gain control field, not the masked value that goes into the
            ' register.
            codes.Add(New KeyValuePair(Of String, UInt16)(String.Format("RXV_GAIN_CTRL_{0}", channel), pvtRxvGainCtrl))
            codes.Add(New KeyValuePair(Of String, UInt16)("RXV_GAIN_CORR", pvt_RXV_GAIN_CORR))
        End If

        ' The FieldInfo is kept because the phase field is read again when packing VALUE and when
        ' building the LUT entry.
        phaseCtrlField = meType.GetField(String.Format("pvt_RXV_PHASE_CTRL_{0}", channel), BindingFlags.IgnoreCase Or BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        pvtRxvPhaseCtrl = phaseCtrlField.GetValue(Me)
        codes.Add(New KeyValuePair(Of String, UInt16)(String.Format("RXV_PHASE_CTRL_{0}", channel), pvtRxvPhaseCtrl))
        ' Phase control 20 (0x14) with correction 1 gives the byte 0x14 Or 0x40 = 0x54, shifted to
        ' 0x5400; added to a gain byte of 0x5A this yields 0x545A. The addition acts as OR because
        ' the gain sits in the low byte and the phase byte in the high byte.
        VALUE = rxGainFieldValue + (((CUInt(phaseCtrlField.GetValue(Me)) And MASK_RXV_PHASE_CTRL) Or (pvt_RXV_PHASE_CORR << 6)) << 8)

        ' The register is written before the optional LUT store, so a write that throws leaves the
        ' local LUT unchanged.
        WriteRegister(REGISTER, VALUE, pvt_REGISTER_LOAD_IMMEDIATE, 255)

        'Store the set values in the RX_VGA_LUT if autoStoreSetValuesInLUT == true
        If pvt_autoStoreSetValuesInLUT Then
            ' The stored gain is the same low-byte value sent to the register; CByte throws an
            ' OverflowException if that value is above 255.
            Dim newEntry As New LutEntry
            newEntry.gainValue = CByte(rxGainFieldValue)
            ' The stored phase byte equals the high byte of VALUE when phase control is below 64. CByte throws if the phase
            ' correction shifted by 6 exceeds 255, which happens for corrections above 3.
            newEntry.phaseValue = (CByte(phaseCtrlField.GetValue(Me)) Or CByte(pvt_RXV_PHASE_CORR << 6))
            ' Channels count from 1 here: channel 1 goes to LUT index 0, while channel 0 gives
            ' CByte(-1), which throws an OverflowException after the register has already been
            ' written.
            WriteLutLocal(LUT_ADDRESS_MAX, CByte(channel - 1), LUT_SELECT.RXV_LUT, newEntry, 255)
        End If

        ' The list holds the address, then either the table gain or the gain control and gain
        ' correction, then the phase control.
        Return codes

    End Function


    Public Overridable Function Write_RXV_SPARE1() As List(Of KeyValuePair(Of String, UInt16))

        ' One 16-bit reserved field is written unshifted. The mask only drops bits above bit 15
        ' after the value is widened to UInt32, so a field value of 0x1234 is written as 0x1234.
        Const MASK_RSV_RXV_SPARE1 As UInt32 = &HFFFF

        Dim REGISTER As Byte
        Dim VALUE As UInt32

        Dim prop0 As System.Reflection.FieldInfo
        Dim pvt_RSV_RXV_SPARE1 As UInt16

        Dim codes As New List(Of KeyValuePair(Of String, UInt16))

        ' This register has no channel variant, so its address comes from a fixed property name.
        REGISTER = meType.GetProperty("REG_RXV_SPARE1_ADDR", BindingFlags.IgnoreCase Or BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic).GetValue(Me)
        codes.Add(New KeyValuePair(Of String, UInt16)(NameOf(REGISTER), REGISTER))

        prop0 = meType.GetField("pvt_RSV_RXV_SPARE1", BindingFlags.IgnoreCase Or BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        pvt_RSV_RXV_SPARE1 = prop0.GetValue(Me)
        codes.Add(New KeyValuePair(Of String, UInt16)("RSV_RXV_SPARE1", pvt_RSV_RXV_SPARE1))

        ' The field is read again through prop0 here; the local copy above only feeds the returned
        ' list.
        VALUE = ((CUInt(prop0.GetValue(Me)) And MASK_RSV_RXV_SPARE1) << 0) + 0

        WriteRegister(REGISTER, VALUE, pvt_REGISTER_LOAD_IMMEDIATE, 255)

        Return codes

    End Function


    Public Overridable Function Write_RXV_SPARE2() As List(Of KeyValuePair(Of String, UInt16))

        ' Same layout as Write_RXV_SPARE1: one 16-bit reserved field written unchanged to the
        ' register at REG_RXV_SPARE2_ADDR.
        Const MASK_RSV_RXV_SPARE2 As UInt32 = &HFFFF

        Dim REGISTER As Byte
        Dim VALUE As UInt32

        Dim prop0 As System.Reflection.FieldInfo
        Dim pvt_RSV_RXV_SPARE2 As UInt16

        Dim codes As New List(Of KeyValuePair(Of String, UInt16))

        REGISTER = meType.GetProperty("REG_RXV_SPARE2_ADDR", BindingFlags.IgnoreCase Or BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic).GetValue(Me)
        codes.Add(New KeyValuePair(Of String, UInt16)(NameOf(REGISTER), REGISTER))

        prop0 = meType.GetField("pvt_RSV_RXV_SPARE2", BindingFlags.IgnoreCase Or BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        pvt_RSV_RXV_SPARE2 = prop0.GetValue(Me)
        codes.Add(New KeyValuePair(Of String, UInt16)("RSV_RXV_SPARE2", pvt_RSV_RXV_SPARE2))

        VALUE = ((CUInt(prop0.GetValue(Me)) And MASK_RSV_RXV_SPARE2) << 0) + 0

        WriteRegister(REGISTER, VALUE, pvt_REGISTER_LOAD_IMMEDIATE, 255)

        Return codes

    End Function


    Public Overridable Function Write_SENS_CTRL() As List(Of KeyValuePair(Of String, UInt16))

        ' Field widths are reserved 4 bits, buffer profile 2, buffer control 3, bias profile 2 and
        ' bias control 3, plus one bit each for bias enable and chopper enable, which together
        ' fill exactly 16 bits.
        Const MASK_RSV_SENS_CTRL As UInt32 = 15
        Const MASK_PD_BIAS_BUF_PROF As UInt32 = 3
        Const MASK_PD_BIAS_BUF_CTRL As UInt32 = 7
        Const MASK_PD_BIAS_PROF As UInt32 = 3
        Const MASK_PD_BIAS_CTRL As UInt32 = 7
        Const MASK_PD_BIAS_EN As UInt32 = 1
        Const MASK_TSENS_CHOPPER_EN As UInt32 = 1

        Dim REGISTER As Byte
        Dim VALUE As UInt32

        Dim prop0 As System.Reflection.FieldInfo
        Dim pvt_PD_BIAS_BUF_CTRL As UInt16
        Dim prop1 As System.Reflection.FieldInfo
        Dim pvt_PD_BIAS_BUF_PROF As UInt16
        Dim prop2 As System.Reflection.FieldInfo
        Dim pvt_PD_BIAS_CTRL As UInt16
        Dim prop3 As System.Reflection.FieldInfo
        Dim pvt_PD_BIAS_EN As UInt16
        Dim prop4 As System.Reflection.FieldInfo
        Dim pvt_PD_BIAS_PROF As UInt16
        Dim prop5 As System.Reflection.FieldInfo
        Dim pvt_RSV_SENS_CTRL As UInt16
        Dim prop6 As System.Reflection.FieldInfo
        Dim pvt_TSENS_CHOPPER_EN As UInt16

        Dim codes As New List(Of KeyValuePair(Of String, UInt16))

        REGISTER = meType.GetProperty("REG_SENS_CTRL_ADDR", BindingFlags.IgnoreCase Or BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic).GetValue(Me)
        codes.Add(New KeyValuePair(Of String, UInt16)(NameOf(REGISTER), REGISTER))

        ' Fields are read and listed in alphabetical order of their names, which differs from
        ' their bit order in the packed value.
        prop0 = meType.GetField("pvt_PD_BIAS_BUF_CTRL", BindingFlags.IgnoreCase Or BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        pvt_PD_BIAS_BUF_CTRL = prop0.GetValue(Me)
        codes.Add(New KeyValuePair(Of String, UInt16)("PD_BIAS_BUF_CTRL", pvt_PD_BIAS_BUF_CTRL))

        prop1 = meType.GetField("pvt_PD_BIAS_BUF_PROF", BindingFlags.IgnoreCase Or BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        pvt_PD_BIAS_BUF_PROF = prop1.GetValue(Me)
        codes.Add(New KeyValuePair(Of String, UInt16)("PD_BIAS_BUF_PROF", pvt_PD_BIAS_BUF_PROF))

        prop2 = meType.GetField("pvt_PD_BIAS_CTRL", BindingFlags.IgnoreCase Or BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        pvt_PD_BIAS_CTRL = prop2.GetValue(Me)
        codes.Add(New KeyValuePair(Of String, UInt16)("PD_BIAS_CTRL", pvt_PD_BIAS_CTRL))

        prop3 = meType.GetField("pvt_PD_BIAS_EN", BindingFlags.IgnoreCase Or BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        pvt_PD_BIAS_EN = prop3.GetValue(Me)
        codes.Add(New KeyValuePair(Of String, UInt16)("PD_BIAS_EN", pvt_PD_BIAS_EN))

        prop4 = meType.GetField("pvt_PD_BIAS_PROF", BindingFlags.IgnoreCase Or BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        pvt_PD_BIAS_PROF = prop4.GetValue(Me)
        codes.Add(New KeyValuePair(Of String, UInt16)("PD_BIAS_PROF", pvt_PD_BIAS_PROF))

        prop5 = meType.GetField("pvt_RSV_SENS_CTRL", BindingFlags.IgnoreCase Or BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        pvt_RSV_SENS_CTRL = prop5.GetValue(Me)
        codes.Add(New KeyValuePair(Of String, UInt16)("RSV_SENS_CTRL", pvt_RSV_SENS_CTRL))

        prop6 = meType.GetField("pvt_TSENS_CHOPPER_EN", BindingFlags.IgnoreCase Or BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        pvt_TSENS_CHOPPER_EN = prop6.GetValue(Me)
        codes.Add(New KeyValuePair(Of String, UInt16)("TSENS_CHOPPER_EN", pvt_TSENS_CHOPPER_EN))

        ' Fields land in disjoint bit ranges (reserved 12-15, buffer profile 10-11, buffer control
        ' 7-9, bias profile 5-6, bias control 2-4, enable 1, chopper 0), so the sums never carry
        ' into a neighbour. For example, buffer profile 1, buffer control 5, bias profile 2, bias
        ' control 3, enable 1 and the rest 0 give 1024 + 640 + 64 + 12 + 2 = 1742 (0x6CE).
        VALUE = ((CUInt(prop5.GetValue(Me)) And MASK_RSV_SENS_CTRL) << 12) +
                        ((CUInt(prop1.GetValue(Me)) And MASK_PD_BIAS_BUF_PROF) << 10) +
                        ((CUInt(prop0.GetValue(Me)) And MASK_PD_BIAS_BUF_CTRL) << 7) +
                        ((CUInt(prop4.GetValue(Me)) And MASK_PD_BIAS_PROF) << 5) +
                        ((CUInt(prop2.GetValue(Me)) And MASK_PD_BIAS_CTRL) << 2) +
                        ((CUInt(prop3.GetValue(Me)) And MASK_PD_BIAS_EN) << 1) +
                        ((CUInt(prop6.GetValue(Me)) And MASK_TSENS_CHOPPER_EN) << 0) + 0

        ' A value above its field's mask is cut off in the register word but appears unchanged in
        ' the returned list.
        WriteRegister(REGISTER, VALUE, pvt_REGISTER_LOAD_IMMEDIATE, 255)

        Return codes

    End Function


    Public Overridable Function Write_SENS_EN() As List(Of KeyValuePair(Of String, UInt16))

        ' The reserved field has 3 bits and the temperature sensor select has 4; the other nine
        ' fields are single enable bits, for 16 bits in all.
        Const MASK_RSV_SENS_EN As UInt32 = 7
        Const MASK_TSENS_SEL As UInt32 = 15
        Const MASK_TSENS_EN As UInt32 = 1
        Const MASK_HTX4_PDET_EN As UInt32 = 1
        Const MASK_HTX3_PDET_EN As UInt32 = 1
        Const MASK_HTX2_PDET_EN As UInt32 = 1
        Const MASK_HTX1_PDET_EN As UInt32 = 1
        Const MASK_VTX4_PDET_EN As UInt32 = 1
        Const MASK_VTX3_PDET_EN As UInt32 = 1
        Const MASK_VTX2_PDET_EN As UInt32 = 1
        Const MASK_VTX1_PDET_EN As UInt32 = 1

        Dim REGISTER As Byte
        Dim VALUE As UInt32

        Dim prop0 As System.Reflection.FieldInfo
        Dim pvt_HTX1_PDET_EN As UInt16
        Dim prop1 As System.Reflection.FieldInfo
        Dim pvt_HTX2_PDET_EN As UInt16
        Dim prop2 As System.Reflection.FieldInfo
        Dim pvt_HTX3_PDET_EN As UInt16
        Dim prop3 As System.Reflection.FieldInfo
        Dim pvt_HTX4_PDET_EN As UInt16
        Dim prop4 As System.Reflection.FieldInfo
        Dim pvt_RSV_SENS_EN As UInt16
        Dim prop5 As System.Reflection.FieldInfo
        Dim pvt_TSENS_EN As UInt16
        Dim prop6 As System.Reflection.FieldInfo
        Dim pvt_TSENS_SEL As UInt16
        Dim prop7 As System.Reflection.FieldInfo
        Dim pvt_VTX1_PDET_EN As UInt16
        Dim prop8 As System.Reflection.FieldInfo
        Dim pvt_VTX2_PDET_EN As UInt16
        Dim prop9 As System.Reflection.FieldInfo
        Dim pvt_VTX3_PDET_EN As UInt16
        Dim prop10 As System.Reflection.FieldInfo
        Dim pvt_VTX4_PDET_EN As UInt16

        Dim codes As New List(Of KeyValuePair(Of String, UInt16))

        REGISTER = meType.GetProperty("REG_SENS_EN_ADDR", BindingFlags.IgnoreCase Or BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic).GetValue(Me)
        codes.Add(New KeyValuePair(Of String, UInt16)(NameOf(REGISTER), REGISTER))

        ' The prop numbers follow alphabetical field order, so prop0 to prop3 are HTX1 to HTX4,
        ' and prop7 to prop10 are VTX1 to VTX4.
        prop0 = meType.GetField("pvt_HTX1_PDET_EN", BindingFlags.IgnoreCase Or BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        pvt_HTX1_PDET_EN = prop0.GetValue(Me)
        codes.Add(New KeyValuePair(Of String, UInt16)("HTX1_PDET_EN", pvt_HTX1_PDET_EN))

        prop1 = meType.GetField("pvt_HTX2_PDET_EN", BindingFlags.IgnoreCase Or BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        pvt_HTX2_PDET_EN = prop1.GetValue(Me)
        codes.Add(New KeyValuePair(Of String, UInt16)("HTX2_PDET_EN", pvt_HTX2_PDET_EN))

        prop2 = meType.GetField("pvt_HTX3_PDET_EN", BindingFlags.IgnoreCase Or BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        pvt_HTX3_PDET_EN = prop2.GetValue(Me)
        codes.Add(New KeyValuePair(Of String, UInt16)("HTX3_PDET_EN", pvt_HTX3_PDET_EN))

        prop3 = meType.GetField("pvt_HTX4_PDET_EN", BindingFlags.IgnoreCase Or BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        pvt_HTX4_PDET_EN = prop3.GetValue(Me)
        codes.Add(New KeyValuePair(Of String, UInt16)("HTX4_PDET_EN", pvt_HTX4_PDET_EN))

        prop4 = meType.GetField("pvt_RSV_SENS_EN", BindingFlags.IgnoreCase Or BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        pvt_RSV_SENS_EN = prop4.GetValue(Me)
        codes.Add(New KeyValuePair(Of String, UInt16)("RSV_SENS_EN", pvt_RSV_SENS_EN))

        prop5 = meType.GetField("pvt_TSENS_EN", BindingFlags.IgnoreCase Or BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        pvt_TSENS_EN = prop5.GetValue(Me)
        codes.Add(New KeyValuePair(Of String, UInt16)("TSENS_EN", pvt_TSENS_EN))

        prop6 = meType.GetField("pvt_TSENS_SEL", BindingFlags.IgnoreCase Or BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        pvt_TSENS_SEL = prop6.GetValue(Me)
        codes.Add(New KeyValuePair(Of String, UInt16)("TSENS_SEL", pvt_TSENS_SEL))

        prop7 = meType.GetField("pvt_VTX1_PDET_EN", BindingFlags.IgnoreCase Or BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        pvt_VTX1_PDET_EN = prop7.GetValue(Me)
        codes.Add(New KeyValuePair(Of String, UInt16)("VTX1_PDET_EN", pvt_VTX1_PDET_EN))

        prop8 = meType.GetField("pvt_VTX2_PDET_EN", BindingFlags.IgnoreCase Or BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        pvt_VTX2_PDET_EN = prop8.GetValue(Me)
        codes.Add(New KeyValuePair(Of String, UInt16)("VTX2_PDET_EN", pvt_VTX2_PDET_EN))

        prop9 = meType.GetField("pvt_VTX3_PDET_EN", BindingFlags.IgnoreCase Or BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        pvt_VTX3_PDET_EN = prop9.GetValue(Me)
        codes.Add(New KeyValuePair(Of String, UInt16)("VTX3_PDET_EN", pvt_VTX3_PDET_EN))

        prop10 = meType.GetField("pvt_VTX4_PDET_EN", BindingFlags.IgnoreCase Or BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        pvt_VTX4_PDET_EN = prop10.GetValue(Me)
        codes.Add(New KeyValuePair(Of String, UInt16)("VTX4_PDET_EN", pvt_VTX4_PDET_EN))

        ' From the top down: reserved in bits 13-15, select in 9-12, sensor enable in 8, HTX4 to
        ' HTX1 in bits 7 to 4, and VTX4 to VTX1 in bits 3 to 0. For example, select 2 with sensor
        ' enable, HTX1 and VTX1 set gives 1024 + 256 + 16 + 1 = 1297 (0x511).
        VALUE = ((CUInt(prop4.GetValue(Me)) And MASK_RSV_SENS_EN) << 13) +
                        ((CUInt(prop6.GetValue(Me)) And MASK_TSENS_SEL) << 9) +
                        ((CUInt(prop5.GetValue(Me)) And MASK_TSENS_EN) << 8) +
                        ((CUInt(prop3.GetValue(Me)) And MASK_HTX4_PDET_EN) << 7) +
                        ((CUInt(prop2.GetValue(Me)) And MASK_HTX3_PDET_EN) << 6) +
                        ((CUInt(prop1.GetValue(Me)) And MASK_HTX2_PDET_EN) << 5) +
                        ((CUInt(prop0.GetValue(Me)) And MASK_HTX1_PDET_EN) << 4) +
                        ((CUInt(prop10.GetValue(Me)) And MASK_VTX4_PDET_EN) << 3) +
                        ((CUInt(prop9.GetValue(Me)) And MASK_VTX3_PDET_EN) << 2) +
                        ((CUInt(prop8.GetValue(Me)) And MASK_VTX2_PDET_EN) << 1) +
                        ((CUInt(prop7.GetValue(Me)) And MASK_VTX1_PDET_EN) << 0) + 0

        WriteRegister(REGISTER, VALUE, pvt_REGISTER_LOAD_IMMEDIATE, 255)

        Return codes

    End Function


    Public Overridable Function Write_SPARE1() As List(Of KeyValuePair(Of String, UInt16))

        ' Like the receive spares, a single 16-bit reserved field passed through unshifted to the
        ' register at REG_SPARE1_ADDR.
        Const MASK_RSV_SPARE1 As UInt32 = &HFFFF

        Dim REGISTER As Byte
        Dim VALUE As UInt32

        Dim prop0 As System.Reflection.FieldInfo
        Dim pvt_RSV_SPARE1 As UInt16

        Dim codes As New List(Of KeyValuePair(Of String, UInt16))

        REGISTER = meType.GetProperty("REG_SPARE1_ADDR", BindingFlags.IgnoreCase Or BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic).GetValue(Me)
        codes.Add(New KeyValuePair(Of String, UInt16)(NameOf(REGISTER), REGISTER))

        prop0 = meType.GetField("pvt_RSV_SPARE1", BindingFlags.IgnoreCase Or BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        pvt_RSV_SPARE1 = prop0.GetValue(Me)
        codes.Add(New KeyValuePair(Of String, UInt16)("RSV_SPARE1", pvt_RSV_SPARE1))

        ' Masking with &HFFFF and shifting by 0 leaves any 16-bit field value unchanged, so the
        ' register gets exactly what the list reports.
        VALUE = ((CUInt(prop0.GetValue(Me)) And MASK_RSV_SPARE1) << 0) + 0

        WriteRegister(REGISTER, VALUE, pvt_REGISTER_LOAD_IMMEDIATE, 255)

        Return codes

    End Function


    Public Overridable Function Write_SPARE2() As List(Of KeyValuePair(Of String, UInt16))

        ' Same single-field layout as Write_SPARE1, aimed at REG_SPARE2_ADDR and the
        ' pvt_RSV_SPARE2 field.
        Const MASK_RSV_SPARE2 As UInt32 = &HFFFF

        Dim REGISTER As Byte
        Dim VALUE As UInt32

        Dim prop0 As System.Reflection.FieldInfo
        Dim pvt_RSV_SPARE2 As UInt16

        Dim codes As New List(Of KeyValuePair(Of String, UInt16))

        REGISTER = meType.GetProperty("REG_SPARE2_ADDR", BindingFlags.IgnoreCase Or BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic).GetValue(Me)
        codes.Add(New KeyValuePair(Of String, UInt16)(NameOf(REGISTER), REGISTER))

        prop0 = meType.GetField("pvt_RSV_SPARE2", BindingFlags.IgnoreCase Or BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        pvt_RSV_SPARE2 = prop0.GetValue(Me)
        codes.Add(New KeyValuePair(Of String, UInt16)("RSV_SPARE2", pvt_RSV_SPARE2))

        VALUE = ((CUInt(prop0.GetValue(Me)) And MASK_RSV_SPARE2) << 0) + 0

        WriteRegister(REGISTER, VALUE, pvt_REGISTER_LOAD_IMMEDIATE, 255)

        Return codes

    End Function


    Public Overridable Function Write_TXH_BIAS(ByRef channel As Byte) As List(Of KeyValuePair(Of String, UInt16))

        ' The reserved field takes 12 bits, the gain mode 1 and the channel bias 3, which fills 16
        ' bits.
        Const MASK_RSV_TXH_BIAS As UInt32 = 4095
        Const MASK_TXH_CH_BIAS As UInt32 = 7
        Const MASK_TXH_GAIN_MODE As UInt32 = 1

        Dim REGISTER As Byte
        Dim VALUE As UInt32

        Dim prop0 As System.Reflection.FieldInfo
        Dim pvt_RSV_TXH_BIAS As UInt16
        Dim prop1 As System.Reflection.FieldInfo
        Dim pvt_TXH_CH_BIAS As UInt16
        Dim prop2 As System.Reflection.FieldInfo
        Dim pvt_TXH_GAIN_MODE As UInt16

        Dim codes As New List(Of KeyValuePair(Of String, UInt16))

        ' The address and all three field names carry the channel suffix. So every channel used
        ' needs its own REG_TXH_BIAS_n_ADDR property and three matching pvt_..._n fields, or the
        ' lookup returns Nothing and GetValue throws.
        REGISTER = meType.GetProperty(String.Format("REG_TXH_BIAS_{0}_ADDR", channel), BindingFlags.IgnoreCase Or BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic).GetValue(Me)
        codes.Add(New KeyValuePair(Of String, UInt16)(NameOf(REGISTER), REGISTER))

        prop0 = meType.GetField(String.Format("pvt_RSV_TXH_BIAS_{0}", channel), BindingFlags.IgnoreCase Or BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        pvt_RSV_TXH_BIAS = prop0.GetValue(Me)
        codes.Add(New KeyValuePair(Of String, UInt16)(String.Format("RSV_TXH_BIAS_{0}", channel), pvt_RSV_TXH_BIAS))

        prop1 = meType.GetField(String.Format("pvt_TXH_CH_BIAS_{0}", channel), BindingFlags.IgnoreCase Or BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        pvt_TXH_CH_BIAS = prop1.GetValue(Me)
        codes.Add(New KeyValuePair(Of String, UInt16)(String.Format("TXH_CH_BIAS_{0}", channel), pvt_TXH_CH_BIAS))

        prop2 = meType.GetField(String.Format("pvt_TXH_GAIN_MODE_{0}", channel), BindingFlags.IgnoreCase Or BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        pvt_TXH_GAIN_MODE = prop2.GetValue(Me)
        codes.Add(New KeyValuePair(Of String, UInt16)(String.Format("TXH_GAIN_MODE_{0}", channel), pvt_TXH_GAIN_MODE))

        ' Channel bias sits in bits 0-2, gain mode in bit 3 and the reserved field in bits 4-15.
        ' Gain mode 1 with channel bias 5 and reserved 0 gives 8 + 5 = 13 (0xD). The list order
        ' (reserved, bias, gain mode) does not follow this bit order.
        VALUE = ((CUInt(prop0.GetValue(Me)) And MASK_RSV_TXH_BIAS) << 4) +
                        ((CUInt(prop2.GetValue(Me)) And MASK_TXH_GAIN_MODE) << 3) +
                        ((CUInt(prop1.GetValue(Me)) And MASK_TXH_CH_BIAS) << 0) + 0

        WriteRegister(REGISTER, VALUE, pvt_REGISTER_LOAD_IMMEDIATE, 255)

        Return codes

    End Function


End Class
