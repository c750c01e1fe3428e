' Packs stored field values into 16-bit register words and sends each word to the device through
' WriteRegister. Every Write_ method finds the register address property and each field by name
' through reflection on meType. It records the values it reads in a list that starts with a
' "REGISTER" entry holding the address. It then masks and shifts those same fields into one word,
' passed with pvt_REGISTER_LOAD_IMMEDIATE. The per-channel methods build member names from the
' channel number. Write_RXH_SET can instead take its gain from pvt_RxGainLut, writes that gain
' back into a field, and may mirror the written bytes into LUT A through WriteLutLocal.
Imports System
Imports System.Collections.Generic
Imports System.ComponentModel
Imports System.Linq
Imports System.Reflection

Partial Public Class F5xx8
    Implements INotifyPropertyChanged

#Region "Fields"


#End Region



#Region " Properties Declarations "


#End Region

#Region "REGISTER Declarations"

    ''' <summary>
    ''' Writes the register found through REG_RXH_PS_VGA_ADDR from seven stored fields. It returns
    ''' the address followed by each field's unmasked value, in the order read rather than in bit
    ''' order.
    ''' </summary>
    Public Overridable Function Write_RXH_PS_VGA() As List(Of KeyValuePair(Of String, UInt16))
        ' Each call builds a fresh list, so the caller owns the result and nothing is kept between
        ' calls.
        Dim fieldValues As New List(Of KeyValuePair(Of String, UInt16))
        REM Write RXH_PS_VGA
        'Address 
        Dim REG_ADDR As Byte = meType.GetProperty("REG_RXH_PS_VGA_ADDR", BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.IgnoreCase Or BindingFlags.Public).GetValue(Me)
        ' The address always sits at index 0 of the returned list, ahead of the field values.
        fieldValues.Add(New KeyValuePair(Of String, UInt16)("REGISTER", REG_ADDR))

        'Aggregate Data
        Dim rSV_RXH_6_5_field As FieldInfo = meType.GetField("pvt_RSV_RXH_6_5", BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.IgnoreCase Or BindingFlags.Public)
        ' The assignment from Object to UInt16 converts at run time, so a value outside 0..65535
        ' raises an OverflowException. A field name that reflection cannot find leaves the
        ' FieldInfo as Nothing, and GetValue then throws NullReferenceException before anything is
        ' written.
        Dim rSV_RXH_6_5_Value As UInt16 = rSV_RXH_6_5_field.GetValue(Me)
        fieldValues.Add(New KeyValuePair(Of String, UInt16)("RSV_RXH_6_5", rSV_RXH_6_5_Value))
        Dim rSV_RXH_PS_VGA_field As FieldInfo = meType.GetField("pvt_RSV_RXH_PS_VGA", BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.IgnoreCase Or BindingFlags.Public)
        Dim rSV_RXH_PS_VGA_Value As UInt16 = rSV_RXH_PS_VGA_field.GetValue(Me)
        fieldValues.Add(New KeyValuePair(Of String, UInt16)("RSV_RXH_PS_VGA", rSV_RXH_PS_VGA_Value))
        Dim rXH_PS_BIAS_field As FieldInfo = meType.GetField("pvt_RXH_PS_BIAS", BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.IgnoreCase Or BindingFlags.Public)
        Dim rXH_PS_BIAS_Value As UInt16 = rXH_PS_BIAS_field.GetValue(Me)
        fieldValues.Add(New KeyValuePair(Of String, UInt16)("RXH_PS_BIAS", rXH_PS_BIAS_Value))
        Dim rXH_PS_CORR_field As FieldInfo = meType.GetField("pvt_RXH_PS_CORR", BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.IgnoreCase Or BindingFlags.Public)
        Dim rXH_PS_CORR_Value As UInt16 = rXH_PS_CORR_field.GetValue(Me)
        fieldValues.Add(New KeyValuePair(Of String, UInt16)("RXH_PS_CORR", rXH_PS_CORR_Value))
        Dim rXH_PS_PT_field As FieldInfo = meType.GetField("pvt_RXH_PS_PT", BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.IgnoreCase Or BindingFlags.Public)
        Dim rXH_PS_PT_Value As UInt16 = rXH_PS_PT_field.GetValue(Me)
        fieldValues.Add(New KeyValuePair(Of String, UInt16)("RXH_PS_PT", rXH_PS_PT_Value))
        Dim rXH_VGA_BIAS_field As FieldInfo = meType.GetField("pvt_RXH_VGA_BIAS", BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.IgnoreCase Or BindingFlags.Public)
        Dim rXH_VGA_BIAS_Value As UInt16 = rXH_VGA_BIAS_field.GetValue(Me)
        fieldValues.Add(New KeyValuePair(Of String, UInt16)("RXH_VGA_BIAS", rXH_VGA_BIAS_Value))
        Dim rXH_VGA_PT_field As FieldInfo = meType.GetField("pvt_RXH_VGA_PT", BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.IgnoreCase Or BindingFlags.Public)
        Dim rXH_VGA_PT_Value As UInt16 = rXH_VGA_PT_field.GetValue(Me)
        fieldValues.Add(New KeyValuePair(Of String, UInt16)("RXH_VGA_PT", rXH_VGA_PT_Value))

        'Write Data
        Dim registerWord As UInt32 =
                                      ((CUInt(rSV_RXH_PS_VGA_field.GetValue(Me)) And &H1FUI) << 11) + _
                                      ((CUInt(rXH_VGA_PT_field.GetValue(Me)) And &H1UI) << 10) + _
                                      ((CUInt(rXH_VGA_BIAS_field.GetValue(Me)) And &H7UI) << 7) + _
                                      ((CUInt(rSV_RXH_6_5_field.GetValue(Me)) And &H3UI) << 5) + _
                                      ((CUInt(rXH_PS_CORR_field.GetValue(Me)) And &H1UI) << 4) + _
                                      ((CUInt(rXH_PS_PT_field.GetValue(Me)) And &H1UI) << 3) + _
                                      ((CUInt(rXH_PS_BIAS_field.GetValue(Me)) And &H7UI) << 0) + _
                                      ((&H0UI) << 0)
        ' Layout: bits 15-11 RSV_RXH_PS_VGA, bit 10 VGA_PT, bits 9-7 VGA_BIAS, bits 6-5
        ' RSV_RXH_6_5, bit 4 PS_CORR, bit 3 PS_PT, bits 2-0 PS_BIAS. The masks keep every field
        ' inside its own slot, so the + operators act as Or. Example: VGA_BIAS 5, PS_PT 1, PS_BIAS
        ' 3 and the rest 0 give &H280 + &H8 + &H3 = &H28B. A PS_BIAS of 11 is listed as 11, but
        ' only 3 reaches the register.
        WriteRegister(REG_ADDR, registerWord, pvt_REGISTER_LOAD_IMMEDIATE, 255)
        Return fieldValues

    End Function
    ''' <summary>
    ''' Writes the per-channel register REG_RXH_SET_{channel}_ADDR, with a gain byte in bits 7-0 and
    ''' a phase byte in bits 15-8. The channel is formatted in decimal, so channel 3 selects members
    ''' ending in _3. It is passed ByRef but never assigned here, so the caller's variable is
    ''' unchanged.
    ''' </summary>
    Public Overridable Function Write_RXH_SET(ByRef channel As Byte) As List(Of KeyValuePair(Of String, UInt16))
        Dim fieldValues As New List(Of KeyValuePair(Of String, UInt16))
        REM Write RXH_SET
        'Address
        Dim REG_ADDR As Byte = meType.GetProperty(String.Format("REG_RXH_SET_{0}_ADDR", channel), BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.IgnoreCase Or BindingFlags.Public).GetValue(Me)
        fieldValues.Add(New KeyValuePair(Of String, UInt16)("REGISTER", REG_ADDR))
        ' gainByte is derived in one of two ways below, and in both it forms the low part of the
        ' word.
        Dim gainByte As UInt32 = 0
        ' With the LUT enabled, the gain comes from pvt_RxGainLut keyed by the channel's stored
        ' LUT index, and neither pvt_RXH_GAIN_CTRL_{channel} nor pvt_RXH_GAIN_CORR is read for the
        ' word.
        If pvt_RX_VGA_LUT_ENABLED Then
            Dim rXH_VGA_LUT_VALUE_Value As UInt16 = meType.GetField(String.Format("pvt_RXH_VGA_LUT_VALUE_{0}", channel), BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.IgnoreCase Or BindingFlags.Public).GetValue(Me)
            gainByte = 0
            ' An index with no entry in pvt_RxGainLut throws before WriteRegister is reached, so
            ' the device register is left untouched.
            If pvt_RxGainLut.ContainsKey(rXH_VGA_LUT_VALUE_Value) Then

                gainByte = pvt_RxGainLut(rXH_VGA_LUT_VALUE_Value)
                ' The looked-up byte is stored back into the channel's GAIN_CTRL field with bits
                ' 1-0 cleared; a LUT byte of &H7B is stored as &H78. A later write with the LUT
                ' disabled sends the same upper six bits, but takes bits 1-0 from
                ' pvt_RXH_GAIN_CORR instead of from the LUT byte.
                meType.GetField(String.Format("pvt_RXH_GAIN_CTRL_{0}", channel), BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.IgnoreCase Or BindingFlags.Public).SetValue(Me, CUShort(gainByte And &HFC))
            Else
                Throw New Exception("Invalid Rx VGA Lookup Table.")
            End If

            ' In this branch the list key keeps the "pvt_" prefix, and the value is the looked-up
            ' gain byte, not the LUT index read above.
            fieldValues.Add(New KeyValuePair(Of String, UInt16)(String.Format("pvt_RXH_VGA_LUT_VALUE_{0}", channel), gainByte))

        Else
            Dim rXH_GAIN_CTRL_field As FieldInfo = meType.GetField(String.Format("pvt_RXH_GAIN_CTRL_{0}", channel), BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.IgnoreCase Or BindingFlags.Public)
            Dim rXH_GAIN_CTRL_Value As UInt16 = rXH_GAIN_CTRL_field.GetValue(Me)
            fieldValues.Add(New KeyValuePair(Of String, UInt16)(String.Format("RXH_GAIN_CTRL_{0}", channel), rXH_GAIN_CTRL_Value))

            ' GAIN_CORR is a single field shared by every channel, not one indexed by the channel
            ' number.
            Dim rXH_GAIN_CORR_Value As UInt16 = pvt_RXH_GAIN_CORR
            fieldValues.Add(New KeyValuePair(Of String, UInt16)("RXH_GAIN_CORR", rXH_GAIN_CORR_Value))

            ' The upper six bits come from GAIN_CTRL, and GAIN_CORR is Or-ed in without a mask.
            ' Example: GAIN_CTRL &H83 and GAIN_CORR 2 give &H80 Or 2 = &H82. A GAIN_CORR above 3
            ' would also set bits inside the GAIN_CTRL part.
            gainByte = ((rXH_GAIN_CTRL_Value And &HFCUI) << 0) Or rXH_GAIN_CORR_Value
        End If
        'Aggregate Data
        Dim rXH_PHASE_CTRL_field As FieldInfo = meType.GetField(String.Format("pvt_RXH_PHASE_CTRL_{0}", channel), BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.IgnoreCase Or BindingFlags.Public)
        ' The list reports PHASE_CTRL unmasked, while the word keeps only its low six bits.
        ' pvt_RXH_PHASE_CORR goes into the word but never into the list.
        Dim rXH_PHASE_CTRL_Value As UInt16 = rXH_PHASE_CTRL_field.GetValue(Me)
        fieldValues.Add(New KeyValuePair(Of String, UInt16)(String.Format("RXH_PHASE_CTRL_{0}", channel), rXH_PHASE_CTRL_Value))

        'Write Data
        Dim registerWord As UInt32 =
                                      gainByte + _
                                      ((((CUInt(rXH_PHASE_CTRL_field.GetValue(Me)) And &H3FUI) Or (pvt_RXH_PHASE_CORR << 6)) << 8))
        ' Bits 15-8 hold the phase byte, with RXH_PHASE_CORR shifted to its bit 6 (word bit 14).
        ' Bits 7-0 hold gainByte. Example: PHASE_CTRL &H12, PHASE_CORR 1 and gainByte &H7D give ((&H12 Or
        ' &H40) << 8) + &H7D = &H527D.
        WriteRegister(REG_ADDR, registerWord, pvt_REGISTER_LOAD_IMMEDIATE, 255)
        ' This runs only after the register write, so the device is already updated if this step
        ' throws. CByte throws OverflowException when gainByte exceeds 255, or when PHASE_CORR << 6
        ' does, which happens for a PHASE_CORR of 4 or more.
        If pvt_autoStoreSetValuesInLUT Then
            ' When pvt_autoStoreSetValuesInLUT is set, the gain and phase bytes just sent to the
            ' register are also stored in LUT A for this channel.
            Dim lutEntry As New F5xx8_DLL.LutEntry
            lutEntry.gainValue = CByte(gainByte)
            ' The &H3F mask used for the register word is not applied here, so any PHASE_CTRL bits
            ' 6 or 7 combine with the shifted PHASE_CORR in the stored byte.
            lutEntry.phaseValue = CByte(rXH_PHASE_CTRL_field.GetValue(Me)) Or CByte(pvt_RXH_PHASE_CORR << 6)
            ' The LUT index is the channel minus one, so channel 1 lands at index 0.
            ' LUT_ADDRESS_MAX and 255 are passed through unchanged.
            WriteLutLocal(LUT_ADDRESS_MAX, channel - 1, F5xx8_DLL.LUT_SELECT.LUT_A, lutEntry, 255)
        End If
        ' The list holds the address, then the gain entries of whichever branch ran, then
        ' PHASE_CTRL.
        Return fieldValues
    End Function
    ''' <summary>
    ''' Sends pvt_RSV_RXH_SPARE1 as the whole 16-bit word of REG_RXH_SPARE1_ADDR; no other field
    ''' shares this register.
    ''' </summary>
    Public Overridable Function Write_RXH_SPARE1() As List(Of KeyValuePair(Of String, UInt16))
        Dim fieldValues As New List(Of KeyValuePair(Of String, UInt16))
        REM Write RXH_SPARE1
        'Address 
        Dim REG_ADDR As Byte = meType.GetProperty("REG_RXH_SPARE1_ADDR", BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.IgnoreCase Or BindingFlags.Public).GetValue(Me)
        fieldValues.Add(New KeyValuePair(Of String, UInt16)("REGISTER", REG_ADDR))

        'Aggregate Data
        Dim rSV_RXH_SPARE1_field As FieldInfo = meType.GetField("pvt_RSV_RXH_SPARE1", BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.IgnoreCase Or BindingFlags.Public)
        Dim rSV_RXH_SPARE1_Value As UInt16 = rSV_RXH_SPARE1_field.GetValue(Me)
        fieldValues.Add(New KeyValuePair(Of String, UInt16)("RSV_RXH_SPARE1", rSV_RXH_SPARE1_Value))

        'Write Data
        Dim registerWord As UInt32 =
                                      ((CUInt(rSV_RXH_SPARE1_field.GetValue(Me)) And &HFFFFUI) << 0) + _
                                      ((&H0UI) << 0)
        ' The UInt16 conversion for the list runs first and throws for values above 65535. Any
        ' value that reaches this write therefore already fits the &HFFFF mask and is sent
        ' unchanged.
        WriteRegister(REG_ADDR, registerWord, pvt_REGISTER_LOAD_IMMEDIATE, 255)
        Return fieldValues

    End Function
    ''' <summary>
    ''' Same scheme as Write_RXH_SPARE1, using pvt_RSV_RXH_SPARE2 and REG_RXH_SPARE2_ADDR.
    ''' </summary>
    Public Overridable Function Write_RXH_SPARE2() As List(Of KeyValuePair(Of String, UInt16))
        Dim fieldValues As New List(Of KeyValuePair(Of String, UInt16))
        REM Write RXH_SPARE2
        'Address 
        Dim REG_ADDR As Byte = meType.GetProperty("REG_RXH_SPARE2_ADDR", BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.IgnoreCase Or BindingFlags.Public).GetValue(Me)
        fieldValues.Add(New KeyValuePair(Of String, UInt16)("REGISTER", REG_ADDR))

        'Aggregate Data
        Dim rSV_RXH_SPARE2_field As FieldInfo = meType.GetField("pvt_RSV_RXH_SPARE2", BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.IgnoreCase Or BindingFlags.Public)
        Dim rSV_RXH_SPARE2_Value As UInt16 = rSV_RXH_SPARE2_field.GetValue(Me)
        fieldValues.Add(New KeyValuePair(Of String, UInt16)("RSV_RXH_SPARE2", rSV_RXH_SPARE2_Value))

        'Write Data
        Dim registerWord As UInt32 =
                                      ((CUInt(rSV_RXH_SPARE2_field.GetValue(Me)) And &HFFFFUI) << 0) + _
                                      ((&H0UI) << 0)
        ' As in Write_RXH_SPARE1, a value too large for UInt16 throws at the list conversion
        ' before this write.
        WriteRegister(REG_ADDR, registerWord, pvt_REGISTER_LOAD_IMMEDIATE, 255)
        Return fieldValues

    End Function
    ''' <summary>
    ''' Builds the word for REG_RXV_BIAS_{channel}_ADDR from three fields, each named with the same
    ''' decimal channel suffix. The ByRef channel is only read here.
    ''' </summary>
    Public Overridable Function Write_RXV_BIAS(ByRef channel As Byte) As List(Of KeyValuePair(Of String, UInt16))
        Dim fieldValues As New List(Of KeyValuePair(Of String, UInt16))
        REM Write RXV_BIAS
        'Address 
        Dim REG_ADDR As Byte = meType.GetProperty(String.Format("REG_RXV_BIAS_{0}_ADDR", channel), BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.IgnoreCase Or BindingFlags.Public).GetValue(Me)
        fieldValues.Add(New KeyValuePair(Of String, UInt16)("REGISTER", REG_ADDR))

        'Aggregate Data
        Dim rSV_RXV_BIAS_field As FieldInfo = meType.GetField(String.Format("pvt_RSV_RXV_BIAS_{0}", channel), BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.IgnoreCase Or BindingFlags.Public)
        Dim rSV_RXV_BIAS_Value As UInt16 = rSV_RXV_BIAS_field.GetValue(Me)
        fieldValues.Add(New KeyValuePair(Of String, UInt16)(String.Format("RSV_RXV_BIAS_{0}", channel), rSV_RXV_BIAS_Value))
        Dim rXV_CH_BIAS_field As FieldInfo = meType.GetField(String.Format("pvt_RXV_CH_BIAS_{0}", channel), BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.IgnoreCase Or BindingFlags.Public)
        Dim rXV_CH_BIAS_Value As UInt16 = rXV_CH_BIAS_field.GetValue(Me)
        fieldValues.Add(New KeyValuePair(Of String, UInt16)(String.Format("RXV_CH_BIAS_{0}", channel), rXV_CH_BIAS_Value))
        Dim rXV_GAIN_MODE_field As FieldInfo = meType.GetField(String.Format("pvt_RXV_GAIN_MODE_{0}", channel), BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.IgnoreCase Or BindingFlags.Public)
        Dim rXV_GAIN_MODE_Value As UInt16 = rXV_GAIN_MODE_field.GetValue(Me)
        fieldValues.Add(New KeyValuePair(Of String, UInt16)(String.Format("RXV_GAIN_MODE_{0}", channel), rXV_GAIN_MODE_Value))

        'Write Data
        Dim registerWord As UInt32 =
                                      ((CUInt(rSV_RXV_BIAS_field.GetValue(Me)) And &HFFFUI) << 4) + _
                                      ((CUInt(rXV_GAIN_MODE_field.GetValue(Me)) And &H1UI) << 3) + _
                                      ((CUInt(rXV_CH_BIAS_field.GetValue(Me)) And &H7UI) << 0) + _
                                      ((&H0UI) << 0)
        ' Layout: bits 15-4 RSV_RXV_BIAS (12 bits), bit 3 GAIN_MODE, bits 2-0 CH_BIAS. Example:
        ' CH_BIAS 9 with everything else 0 gives 9 And 7 = 1, so the word is &H1. The dropped bit
        ' 3 does not leak into GAIN_MODE, although the list still shows 9.
        WriteRegister(REG_ADDR, registerWord, pvt_REGISTER_LOAD_IMMEDIATE, 255)
        Return fieldValues

    End Function
    ''' <summary>
    ''' Writes REG_RXV_LNA_ADDR from seven fields that carry no channel suffix, so one call covers
    ''' every channel.
    ''' </summary>
    Public Overridable Function Write_RXV_LNA() As List(Of KeyValuePair(Of String, UInt16))
        Dim fieldValues As New List(Of KeyValuePair(Of String, UInt16))
        REM Write RXV_LNA
        'Address 
        Dim REG_ADDR As Byte = meType.GetProperty("REG_RXV_LNA_ADDR", BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.IgnoreCase Or BindingFlags.Public).GetValue(Me)
        fieldValues.Add(New KeyValuePair(Of String, UInt16)("REGISTER", REG_ADDR))

        'Aggregate Data
        Dim rSV_RXV_LNA_field As FieldInfo = meType.GetField("pvt_RSV_RXV_LNA", BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.IgnoreCase Or BindingFlags.Public)
        Dim rSV_RXV_LNA_Value As UInt16 = rSV_RXV_LNA_field.GetValue(Me)
        fieldValues.Add(New KeyValuePair(Of String, UInt16)("RSV_RXV_LNA", rSV_RXV_LNA_Value))
        Dim rXV_LINMODE_field As FieldInfo = meType.GetField("pvt_RXV_LINMODE", BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.IgnoreCase Or BindingFlags.Public)
        Dim rXV_LINMODE_Value As UInt16 = rXV_LINMODE_field.GetValue(Me)
        fieldValues.Add(New KeyValuePair(Of String, UInt16)("RXV_LINMODE", rXV_LINMODE_Value))
        Dim rXV_LINMODE_EXTPINEN_field As FieldInfo = meType.GetField("pvt_RXV_LINMODE_EXTPINEN", BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.IgnoreCase Or BindingFlags.Public)
        Dim rXV_LINMODE_EXTPINEN_Value As UInt16 = rXV_LINMODE_EXTPINEN_field.GetValue(Me)
        fieldValues.Add(New KeyValuePair(Of String, UInt16)("RXV_LINMODE_EXTPINEN", rXV_LINMODE_EXTPINEN_Value))
        Dim rXV_LNA1_BIAS_field As FieldInfo = meType.GetField("pvt_RXV_LNA1_BIAS", BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.IgnoreCase Or BindingFlags.Public)
        Dim rXV_LNA1_BIAS_Value As UInt16 = rXV_LNA1_BIAS_field.GetValue(Me)
        fieldValues.Add(New KeyValuePair(Of String, UInt16)("RXV_LNA1_BIAS", rXV_LNA1_BIAS_Value))
        Dim rXV_LNA1_PT_field As FieldInfo = meType.GetField("pvt_RXV_LNA1_PT", BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.IgnoreCase Or BindingFlags.Public)
        Dim rXV_LNA1_PT_Value As UInt16 = rXV_LNA1_PT_field.GetValue(Me)
        fieldValues.Add(New KeyValuePair(Of String, UInt16)("RXV_LNA1_PT", rXV_LNA1_PT_Value))
        Dim rXV_LNA2_BIAS_field As FieldInfo = meType.GetField("pvt_RXV_LNA2_BIAS", BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.IgnoreCase Or BindingFlags.Public)
        Dim rXV_LNA2_BIAS_Value As UInt16 = rXV_LNA2_BIAS_field.GetValue(Me)
        fieldValues.Add(New KeyValuePair(Of String, UInt16)("RXV_LNA2_BIAS", rXV_LNA2_BIAS_Value))
        Dim rXV_LNA2_PT_field As FieldInfo = meType.GetField("pvt_RXV_LNA2_PT", BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.IgnoreCase Or BindingFlags.Public)
        Dim rXV_LNA2_PT_Value As UInt16 = rXV_LNA2_PT_field.GetValue(Me)
        fieldValues.Add(New KeyValuePair(Of String, UInt16)("RXV_LNA2_PT", rXV_LNA2_PT_Value))

        'Write Data
        Dim registerWord As UInt32 =
                                      ((CUInt(rSV_RXV_LNA_field.GetValue(Me)) And &HFUI) << 12) + _
                                      ((CUInt(rXV_LNA2_PT_field.GetValue(Me)) And &H1UI) << 11) + _
                                      ((CUInt(rXV_LNA2_BIAS_field.GetValue(Me)) And &H7UI) << 8) + _
                                      ((CUInt(rXV_LNA1_PT_field.GetValue(Me)) And &H1UI) << 7) + _
                                      ((CUInt(rXV_LNA1_BIAS_field.GetValue(Me)) And &HFUI) << 3) + _
                                      ((CUInt(rXV_LINMODE_field.GetValue(Me)) And &H3UI) << 1) + _
                                      ((CUInt(rXV_LINMODE_EXTPINEN_field.GetValue(Me)) And &H1UI) << 0) + _
                                      ((&H0UI) << 0)
        ' Layout: bits 15-12 RSV_RXV_LNA, bit 11 LNA2_PT, bits 10-8 LNA2_BIAS, bit 7 LNA1_PT, bits
        ' 6-3 LNA1_BIAS, bits 2-1 LINMODE, bit 0 LINMODE_EXTPINEN. LNA1_BIAS is four bits wide,
        ' while LNA2_BIAS is three. Example: LNA1_BIAS &HA, LINMODE 2 and EXTPINEN 1 give &H50 +
        ' &H4 + &H1 = &H55.
        WriteRegister(REG_ADDR, registerWord, pvt_REGISTER_LOAD_IMMEDIATE, 255)
        Return fieldValues

    End Function
    ''' <summary>
    ''' Uses the same bit layout as Write_RXH_PS_VGA, but reads the RXV_ fields and
    ''' REG_RXV_PS_VGA_ADDR. The two methods are separate, so a change to one layout does not carry
    ''' over to the other.
    ''' </summary>
    Public Overridable Function Write_RXV_PS_VGA() As List(Of KeyValuePair(Of String, UInt16))
        Dim fieldValues As New List(Of KeyValuePair(Of String, UInt16))
        REM Write RXV_PS_VGA
        'Address 
        Dim REG_ADDR As Byte = meType.GetProperty("REG_RXV_PS_VGA_ADDR", BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.IgnoreCase Or BindingFlags.Public).GetValue(Me)
        fieldValues.Add(New KeyValuePair(Of String, UInt16)("REGISTER", REG_ADDR))

        'Aggregate Data
        Dim rSV_RXV_6_5_field As FieldInfo = meType.GetField("pvt_RSV_RXV_6_5", BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.IgnoreCase Or BindingFlags.Public)
        Dim rSV_RXV_6_5_Value As UInt16 = rSV_RXV_6_5_field.GetValue(Me)
        fieldValues.Add(New KeyValuePair(Of String, UInt16)("RSV_RXV_6_5", rSV_RXV_6_5_Value))
        Dim rSV_RXV_PS_VGA_field As FieldInfo = meType.GetField("pvt_RSV_RXV_PS_VGA", BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.IgnoreCase Or BindingFlags.Public)
        Dim rSV_RXV_PS_VGA_Value As UInt16 = rSV_RXV_PS_VGA_field.GetValue(Me)
        fieldValues.Add(New KeyValuePair(Of String, UInt16)("RSV_RXV_PS_VGA", rSV_RXV_PS_VGA_Value))
        Dim rXV_PS_BIAS_field As FieldInfo = meType.GetField("pvt_RXV_PS_BIAS", BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.IgnoreCase Or BindingFlags.Public)
        Dim rXV_PS_BIAS_Value As UInt16 = rXV_PS_BIAS_field.GetValue(Me)
        fieldValues.Add(New KeyValuePair(Of String, UInt16)("RXV_PS_BIAS", rXV_PS_BIAS_Value))
        Dim rXV_PS_CORR_field As FieldInfo = meType.GetField("pvt_RXV_PS_CORR", BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.IgnoreCase Or BindingFlags.Public)
        Dim rXV_PS_CORR_Value As UInt16 = rXV_PS_CORR_field.GetValue(Me)
        fieldValues.Add(New KeyValuePair(Of String, UInt16)("RXV_PS_CORR", rXV_PS_CORR_Value))
        Dim rXV_PS_PT_field As FieldInfo = meType.GetField("pvt_RXV_PS_PT", BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.IgnoreCase Or BindingFlags.Public)
        Dim rXV_PS_PT_Value As UInt16 = rXV_PS_PT_field.GetValue(Me)
        fieldValues.Add(New KeyValuePair(Of String, UInt16)("RXV_PS_PT", rXV_PS_PT_Value))
        Dim rXV_VGA_BIAS_field As FieldInfo = meType.GetField("pvt_RXV_VGA_BIAS", BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.IgnoreCase Or BindingFlags.Public)
        Dim rXV_VGA_BIAS_Value As UInt16 = rXV_VGA_BIAS_field.GetValue(Me)
        fieldValues.Add(New KeyValuePair(Of String, UInt16)("RXV_VGA_BIAS", rXV_VGA_BIAS_Value))
        Dim rXV_VGA_PT_field As FieldInfo = meType.GetField("pvt_RXV_VGA_PT", BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.IgnoreCase Or BindingFlags.Public)
        Dim rXV_VGA_PT_Value As UInt16 = rXV_VGA_PT_field.GetValue(Me)
        fieldValues.Add(New KeyValuePair(Of String, UInt16)("RXV_VGA_PT", rXV_VGA_PT_Value))

        'Write Data
        Dim registerWord As UInt32 =
                                      ((CUInt(rSV_RXV_PS_VGA_field.GetValue(Me)) And &H1FUI) << 11) + _
                                      ((CUInt(rXV_VGA_PT_field.GetValue(Me)) And &H1UI) << 10) + _
                                      ((CUInt(rXV_VGA_BIAS_field.GetValue(Me)) And &H7UI) << 7) + _
                                      ((CUInt(rSV_RXV_6_5_field.GetValue(Me)) And &H3UI) << 5) + _
                                      ((CUInt(rXV_PS_CORR_field.GetValue(Me)) And &H1UI) << 4) + _
                                      ((CUInt(rXV_PS_PT_field.GetValue(Me)) And &H1UI) << 3) + _
                                      ((CUInt(rXV_PS_BIAS_field.GetValue(Me)) And &H7UI) << 0) + _
                                      ((&H0UI) << 0)
        ' Example: RSV_RXV_PS_VGA 1 and VGA_PT 1 with the rest 0 give &H800 + &H400 = &HC00.
        ' RSV_RXV_PS_VGA is masked to five bits, so a stored 33 would send only 1 in bits 15-11.
        WriteRegister(REG_ADDR, registerWord, pvt_REGISTER_LOAD_IMMEDIATE, 255)
        ' As in the other methods, the list carries raw field values, so it can differ from what
        ' the masked word actually set.
        Return fieldValues

    End Function


#End Region

End Class
