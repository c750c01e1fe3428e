' Each Write_ function gathers a group of private register fields, packs them into one 16-bit
' register word and sends it through WriteRegister, returning a list of name/value pairs that
' describes what was written. Register addresses come from properties named "REG_..._ADDR" and
' fields from members named "pvt_...", all found by name through reflection on meType. A name that
' does not match returns Nothing, and the following GetValue call then fails with a
' NullReferenceException. The list always starts with a "REGISTER" entry holding the address,
' followed by the fields in read order, which is not bit order. Write_TXH_SET is the only writer
' that can take its gain from a lookup table instead and copy the result into a local LUT.
Imports System.Reflection
Imports System.ComponentModel

Partial Public Class F5xx8
    Implements INotifyPropertyChanged

    ''' <summary>
    ''' Word layout: bits 15-13 RSV, 12 INPUTRTUNE, 11-10 INTERCTUNE, 9-8 INPUTCTUNE, 7 PT, 6-4
    ''' CASCBIAS, 3-0 BIAS. Example: RSV=0, INPUTRTUNE=1, INTERCTUNE=2, INPUTCTUNE=1, PT=1,
    ''' CASCBIAS=5, BIAS=9 gives 0x1000+0x800+0x100+0x80+0x50+0x9 = 0x19D9.
    ''' </summary>
    Public Overridable Function Write_TXH_DRV() As List(Of KeyValuePair(Of String, UShort))
        Dim argvalues As List(Of KeyValuePair(Of String, UShort)) = New List(Of KeyValuePair(Of String, UShort))()
        ' The address is a Byte, widened to UShort only so it fits the list's value type.
        Dim ADDRs_TXH_DRV As Byte = meType.GetProperty("REG_TXH_DRV_ADDR", BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.IgnoreCase).GetValue(Me)
        argvalues.Add(New KeyValuePair(Of String, UShort)("REGISTER", CType(ADDRs_TXH_DRV, UShort)))

        Dim fld_RSV_TXH_DRV As System.Reflection.FieldInfo = meType.GetField("pvt_RSV_TXH_DRV", BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.IgnoreCase)
        ' The reported values are read here, and the fields are read a second time when the word
        ' is packed. The list therefore shows the raw field values, before any masking.
        Dim value_RSV_TXH_DRV As UShort = fld_RSV_TXH_DRV.GetValue(Me)
        argvalues.Add(New KeyValuePair(Of String, UShort)("RSV_TXH_DRV", value_RSV_TXH_DRV))
        Dim fld_TXH_DA_BIAS As System.Reflection.FieldInfo = meType.GetField("pvt_TXH_DA_BIAS", BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.IgnoreCase)
        Dim value_TXH_DA_BIAS As UShort = fld_TXH_DA_BIAS.GetValue(Me)
        argvalues.Add(New KeyValuePair(Of String, UShort)("TXH_DA_BIAS", value_TXH_DA_BIAS))
        Dim fld_TXH_DA_CASCBIAS As System.Reflection.FieldInfo = meType.GetField("pvt_TXH_DA_CASCBIAS", BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.IgnoreCase)
        Dim value_TXH_DA_CASCBIAS As UShort = fld_TXH_DA_CASCBIAS.GetValue(Me)
        argvalues.Add(New KeyValuePair(Of String, UShort)("TXH_DA_CASCBIAS", value_TXH_DA_CASCBIAS))
        Dim fld_TXH_DA_INPUTCTUNE As System.Reflection.FieldInfo = meType.GetField("pvt_TXH_DA_INPUTCTUNE", BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.IgnoreCase)
        Dim value_TXH_DA_INPUTCTUNE As UShort = fld_TXH_DA_INPUTCTUNE.GetValue(Me)
        argvalues.Add(New KeyValuePair(Of String, UShort)("TXH_DA_INPUTCTUNE", value_TXH_DA_INPUTCTUNE))
        Dim fld_TXH_DA_INPUTRTUNE As System.Reflection.FieldInfo = meType.GetField("pvt_TXH_DA_INPUTRTUNE", BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.IgnoreCase)
        Dim value_TXH_DA_INPUTRTUNE As UShort = fld_TXH_DA_INPUTRTUNE.GetValue(Me)
        argvalues.Add(New KeyValuePair(Of String, UShort)("TXH_DA_INPUTRTUNE", value_TXH_DA_INPUTRTUNE))
        Dim fld_TXH_DA_INTERCTUNE As System.Reflection.FieldInfo = meType.GetField("pvt_TXH_DA_INTERCTUNE", BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.IgnoreCase)
        Dim value_TXH_DA_INTERCTUNE As UShort = fld_TXH_DA_INTERCTUNE.GetValue(Me)
        argvalues.Add(New KeyValuePair(Of String, UShort)("TXH_DA_INTERCTUNE", value_TXH_DA_INTERCTUNE))
        Dim fld_TXH_DA_PT As System.Reflection.FieldInfo = meType.GetField("pvt_TXH_DA_PT", BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.IgnoreCase)
        Dim value_TXH_DA_PT As UShort = fld_TXH_DA_PT.GetValue(Me)
        argvalues.Add(New KeyValuePair(Of String, UShort)("TXH_DA_PT", value_TXH_DA_PT))
        ' Each field is masked to its width before shifting, so an oversized value loses its high
        ' bits and cannot spill into a neighbour. Because the masked ranges never overlap, the "+"
        ' gives the same result as Or.
        Dim combinedValue_TXH_DRV As UInteger = ((CUInt(fld_RSV_TXH_DRV.GetValue(Me)) And 7UI) << 13) + ((CUInt(fld_TXH_DA_INPUTRTUNE.GetValue(Me)) And 1UI) << 12) + ((CUInt(fld_TXH_DA_INTERCTUNE.GetValue(Me)) And 3UI) << 10) + ((CUInt(fld_TXH_DA_INPUTCTUNE.GetValue(Me)) And 3UI) << 8) + ((CUInt(fld_TXH_DA_PT.GetValue(Me)) And 1UI) << 7) + ((CUInt(fld_TXH_DA_CASCBIAS.GetValue(Me)) And 7UI) << 4) + ((CUInt(fld_TXH_DA_BIAS.GetValue(Me)) And 15UI) << 0) + 0UI
        ' Every writer in this class passes the same trailing arguments:
        ' pvt_REGISTER_LOAD_IMMEDIATE and 255.
        WriteRegister(ADDRs_TXH_DRV, combinedValue_TXH_DRV, pvt_REGISTER_LOAD_IMMEDIATE, CByte(255))
        Return argvalues
    End Function

    ''' <summary>
    ''' Uses the same bit positions as Write_TXH_DRV with different fields: 15-13 RSV, 12 FB, 11-10
    ''' BIASR, 9-8 CASCCAP, 7 BG, 6-4 CASCBIAS, 3-0 BIAS. Example: RSV=7 with every other field 0
    ''' gives 0xE000.
    ''' </summary>
    Public Overridable Function Write_TXH_PA() As List(Of KeyValuePair(Of String, UShort))
        Dim argvalues As List(Of KeyValuePair(Of String, UShort)) = New List(Of KeyValuePair(Of String, UShort))()
        Dim ADDRs_TXH_PA As Byte = meType.GetProperty("REG_TXH_PA_ADDR", BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.IgnoreCase).GetValue(Me)
        argvalues.Add(New KeyValuePair(Of String, UShort)("REGISTER", CType(ADDRs_TXH_PA, UShort)))

        Dim fld_RSV_TXH_PA As System.Reflection.FieldInfo = meType.GetField("pvt_RSV_TXH_PA", BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.IgnoreCase)
        Dim value_RSV_TXH_PA As UShort = fld_RSV_TXH_PA.GetValue(Me)
        argvalues.Add(New KeyValuePair(Of String, UShort)("RSV_TXH_PA", value_RSV_TXH_PA))
        Dim fld_TXH_PA_BG As System.Reflection.FieldInfo = meType.GetField("pvt_TXH_PA_BG", BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.IgnoreCase)
        Dim value_TXH_PA_BG As UShort = fld_TXH_PA_BG.GetValue(Me)
        argvalues.Add(New KeyValuePair(Of String, UShort)("TXH_PA_BG", value_TXH_PA_BG))
        Dim fld_TXH_PA_BIAS As System.Reflection.FieldInfo = meType.GetField("pvt_TXH_PA_BIAS", BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.IgnoreCase)
        Dim value_TXH_PA_BIAS As UShort = fld_TXH_PA_BIAS.GetValue(Me)
        argvalues.Add(New KeyValuePair(Of String, UShort)("TXH_PA_BIAS", value_TXH_PA_BIAS))
        Dim fld_TXH_PA_BIASR As System.Reflection.FieldInfo = meType.GetField("pvt_TXH_PA_BIASR", BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.IgnoreCase)
        Dim value_TXH_PA_BIASR As UShort = fld_TXH_PA_BIASR.GetValue(Me)
        argvalues.Add(New KeyValuePair(Of String, UShort)("TXH_PA_BIASR", value_TXH_PA_BIASR))
        Dim fld_TXH_PA_CASCBIAS As System.Reflection.FieldInfo = meType.GetField("pvt_TXH_PA_CASCBIAS", BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.IgnoreCase)
        Dim value_TXH_PA_CASCBIAS As UShort = fld_TXH_PA_CASCBIAS.GetValue(Me)
        argvalues.Add(New KeyValuePair(Of String, UShort)("TXH_PA_CASCBIAS", value_TXH_PA_CASCBIAS))
        Dim fld_TXH_PA_CASCCAP As System.Reflection.FieldInfo = meType.GetField("pvt_TXH_PA_CASCCAP", BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.IgnoreCase)
        Dim value_TXH_PA_CASCCAP As UShort = fld_TXH_PA_CASCCAP.GetValue(Me)
        argvalues.Add(New KeyValuePair(Of String, UShort)("TXH_PA_CASCCAP", value_TXH_PA_CASCCAP))
        Dim fld_TXH_PA_FB As System.Reflection.FieldInfo = meType.GetField("pvt_TXH_PA_FB", BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.IgnoreCase)
        Dim value_TXH_PA_FB As UShort = fld_TXH_PA_FB.GetValue(Me)
        argvalues.Add(New KeyValuePair(Of String, UShort)("TXH_PA_FB", value_TXH_PA_FB))
        ' BIASR, not BIAS, sits in bits 11-10, and BG sits at bit 7. This differs from the order
        ' in which the fields are listed above.
        Dim combinedValue_TXH_PA As UInteger = ((CUInt(fld_RSV_TXH_PA.GetValue(Me)) And 7UI) << 13) + ((CUInt(fld_TXH_PA_FB.GetValue(Me)) And 1UI) << 12) + ((CUInt(fld_TXH_PA_BIASR.GetValue(Me)) And 3UI) << 10) + ((CUInt(fld_TXH_PA_CASCCAP.GetValue(Me)) And 3UI) << 8) + ((CUInt(fld_TXH_PA_BG.GetValue(Me)) And 1UI) << 7) + ((CUInt(fld_TXH_PA_CASCBIAS.GetValue(Me)) And 7UI) << 4) + ((CUInt(fld_TXH_PA_BIAS.GetValue(Me)) And 15UI) << 0) + 0UI
        WriteRegister(ADDRs_TXH_PA, combinedValue_TXH_PA, pvt_REGISTER_LOAD_IMMEDIATE, CByte(255))
        Return argvalues
    End Function

    ''' <summary>
    ''' Layout: 15-13 RSV, 12 PS_CORR, 11 PS_PT, 10-8 PS_BIAS, 7 VGA2_PT, 6-4 VGA2_BIAS, 3 VGA1_PT,
    ''' 2-0 VGA1_BIAS. The three-bit fields keep only 0-7. For example, a PS_BIAS of 9 is masked to
    ''' 1 and contributes 0x100, while the list still reports 9.
    ''' </summary>
    Public Overridable Function Write_TXH_PS_VGA() As List(Of KeyValuePair(Of String, UShort))
        Dim argvalues As List(Of KeyValuePair(Of String, UShort)) = New List(Of KeyValuePair(Of String, UShort))()
        Dim ADDRs_TXH_PS_VGA As Byte = meType.GetProperty("REG_TXH_PS_VGA_ADDR", BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.IgnoreCase).GetValue(Me)
        argvalues.Add(New KeyValuePair(Of String, UShort)("REGISTER", CType(ADDRs_TXH_PS_VGA, UShort)))

        Dim fld_RSV_TXH_PS_VGA As System.Reflection.FieldInfo = meType.GetField("pvt_RSV_TXH_PS_VGA", BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.IgnoreCase)
        Dim value_RSV_TXH_PS_VGA As UShort = fld_RSV_TXH_PS_VGA.GetValue(Me)
        argvalues.Add(New KeyValuePair(Of String, UShort)("RSV_TXH_PS_VGA", value_RSV_TXH_PS_VGA))
        Dim fld_TXH_PS_BIAS As System.Reflection.FieldInfo = meType.GetField("pvt_TXH_PS_BIAS", BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.IgnoreCase)
        Dim value_TXH_PS_BIAS As UShort = fld_TXH_PS_BIAS.GetValue(Me)
        argvalues.Add(New KeyValuePair(Of String, UShort)("TXH_PS_BIAS", value_TXH_PS_BIAS))
        Dim fld_TXH_PS_CORR As System.Reflection.FieldInfo = meType.GetField("pvt_TXH_PS_CORR", BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.IgnoreCase)
        Dim value_TXH_PS_CORR As UShort = fld_TXH_PS_CORR.GetValue(Me)
        argvalues.Add(New KeyValuePair(Of String, UShort)("TXH_PS_CORR", value_TXH_PS_CORR))
        Dim fld_TXH_PS_PT As System.Reflection.FieldInfo = meType.GetField("pvt_TXH_PS_PT", BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.IgnoreCase)
        Dim value_TXH_PS_PT As UShort = fld_TXH_PS_PT.GetValue(Me)
        argvalues.Add(New KeyValuePair(Of String, UShort)("TXH_PS_PT", value_TXH_PS_PT))
        Dim fld_TXH_VGA1_BIAS As System.Reflection.FieldInfo = meType.GetField("pvt_TXH_VGA1_BIAS", BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.IgnoreCase)
        Dim value_TXH_VGA1_BIAS As UShort = fld_TXH_VGA1_BIAS.GetValue(Me)
        argvalues.Add(New KeyValuePair(Of String, UShort)("TXH_VGA1_BIAS", value_TXH_VGA1_BIAS))
        Dim fld_TXH_VGA1_PT As System.Reflection.FieldInfo = meType.GetField("pvt_TXH_VGA1_PT", BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.IgnoreCase)
        Dim value_TXH_VGA1_PT As UShort = fld_TXH_VGA1_PT.GetValue(Me)
        argvalues.Add(New KeyValuePair(Of String, UShort)("TXH_VGA1_PT", value_TXH_VGA1_PT))
        Dim fld_TXH_VGA2_BIAS As System.Reflection.FieldInfo = meType.GetField("pvt_TXH_VGA2_BIAS", BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.IgnoreCase)
        Dim value_TXH_VGA2_BIAS As UShort = fld_TXH_VGA2_BIAS.GetValue(Me)
        argvalues.Add(New KeyValuePair(Of String, UShort)("TXH_VGA2_BIAS", value_TXH_VGA2_BIAS))
        Dim fld_TXH_VGA2_PT As System.Reflection.FieldInfo = meType.GetField("pvt_TXH_VGA2_PT", BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.IgnoreCase)
        Dim value_TXH_VGA2_PT As UShort = fld_TXH_VGA2_PT.GetValue(Me)
        argvalues.Add(New KeyValuePair(Of String, UShort)("TXH_VGA2_PT", value_TXH_VGA2_PT))
        ' The two VGA stages use mirrored nibbles: VGA2 fills bits 7-4 and VGA1 fills bits 3-0,
        ' each with a PT flag above a 3-bit bias.
        Dim combinedValue_TXH_PS_VGA As UInteger = ((CUInt(fld_RSV_TXH_PS_VGA.GetValue(Me)) And 7UI) << 13) + ((CUInt(fld_TXH_PS_CORR.GetValue(Me)) And 1UI) << 12) + ((CUInt(fld_TXH_PS_PT.GetValue(Me)) And 1UI) << 11) + ((CUInt(fld_TXH_PS_BIAS.GetValue(Me)) And 7UI) << 8) + ((CUInt(fld_TXH_VGA2_PT.GetValue(Me)) And 1UI) << 7) + ((CUInt(fld_TXH_VGA2_BIAS.GetValue(Me)) And 7UI) << 4) + ((CUInt(fld_TXH_VGA1_PT.GetValue(Me)) And 1UI) << 3) + ((CUInt(fld_TXH_VGA1_BIAS.GetValue(Me)) And 7UI) << 0) + 0UI
        WriteRegister(ADDRs_TXH_PS_VGA, combinedValue_TXH_PS_VGA, pvt_REGISTER_LOAD_IMMEDIATE, CByte(255))
        Return argvalues
    End Function

    ''' <summary>
    ''' Builds a per-channel word with gain in the low byte and phase in the high byte. The channel
    ''' number is formatted into every address and field name, so it must match existing members.
    ''' The channel is only read here, even though it is passed ByRef.
    ''' </summary>
    Public Overridable Function Write_TXH_SET(ByRef channel As Byte) As List(Of KeyValuePair(Of String, UShort))
        Dim argvalues As List(Of KeyValuePair(Of String, UShort)) = New List(Of KeyValuePair(Of String, UShort))()
        Dim ADDRs_TXH_SET As Byte = meType.GetProperty(String.Format("REG_TXH_SET_{0}_ADDR", channel), BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.IgnoreCase).GetValue(Me)
        argvalues.Add(New KeyValuePair(Of String, UShort)("REGISTER", CType(ADDRs_TXH_SET, UShort)))
        ' Starts at zero so each branch below can set the whole gain byte.
        Dim combinedValue_TXH_SET_GAINCTRL As UInteger = &H0
        ' In lookup-table mode, the per-channel LUT index selects a gain value from pvt_TxGainLut.
        ' An index that is not in the table throws before anything is written to the device.
        If pvt_TX_VGA_LUT_ENABLED Then
            Dim VGA_LUT_INDEX As UShort = meType.GetField(String.Format("pvt_TXH_VGA_LUT_VALUE_{0}", channel), BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.IgnoreCase).GetValue(Me)
            combinedValue_TXH_SET_GAINCTRL = &H0
            If pvt_TxGainLut.ContainsKey(VGA_LUT_INDEX) Then
                combinedValue_TXH_SET_GAINCTRL = pvt_TxGainLut.Item(VGA_LUT_INDEX)
                ' The looked-up gain is copied back into the channel's GAIN_CTRL field with its
                ' low two bits cleared (And 252). The register still receives the full value.
                ' Example: a table value of 0xB7 stores 0xB4 in the field and sends 0xB7 as the
                ' low byte. pvt_TXH_GAIN_CORR is not applied in this mode.
                meType.GetField(String.Format("pvt_TXH_GAIN_CTRL_{0}", channel), BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.IgnoreCase).SetValue(Me, CUShort(combinedValue_TXH_SET_GAINCTRL And 252))
            Else
                Throw New System.Exception("Invalid Tx VGA Lookup Table.")
            End If
            ' In this branch the list key keeps the "pvt_" prefix and carries the whole looked-up
            ' gain byte, not the field value.
            argvalues.Add(New KeyValuePair(Of String, UShort)(String.Format("pvt_TXH_VGA_LUT_VALUE_{0}", channel), CType(combinedValue_TXH_SET_GAINCTRL, UShort)))
        Else
            ' In manual mode, gain comes from the channel's GAIN_CTRL field plus the shared
            ' correction value.
            Dim fld_TXH_GAIN_CTRL As System.Reflection.FieldInfo = meType.GetField(String.Format("pvt_TXH_GAIN_CTRL_{0}", channel), BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.IgnoreCase)
            Dim value_TXH_GAIN_CTRL As UShort = fld_TXH_GAIN_CTRL.GetValue(Me)
            argvalues.Add(New KeyValuePair(Of String, UShort)(String.Format("TXH_GAIN_CTRL_{0}", channel), value_TXH_GAIN_CTRL))
            argvalues.Add(New KeyValuePair(Of String, UShort)("TXH_GAIN_CORR", pvt_TXH_GAIN_CORR))
            ' GAIN_CTRL keeps bits 7-2, and pvt_TXH_GAIN_CORR is ORed in without a mask. Example:
            ' GAIN_CTRL=0x57 becomes 0x54, and with a correction of 2 the result is 0x56.
            combinedValue_TXH_SET_GAINCTRL = ((CUInt(fld_TXH_GAIN_CTRL.GetValue(Me)) And 252UI) << 0) Or pvt_TXH_GAIN_CORR
        End If

        ' The phase field is read by the same channel-formatted name in both gain modes.
        Dim fld_TXH_PHASE_CTRL As System.Reflection.FieldInfo = meType.GetField(String.Format("pvt_TXH_PHASE_CTRL_{0}", channel), BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.IgnoreCase)
        Dim value_TXH_PHASE_CTRL As UShort = fld_TXH_PHASE_CTRL.GetValue(Me)
        argvalues.Add(New KeyValuePair(Of String, UShort)(String.Format("TXH_PHASE_CTRL_{0}", channel), value_TXH_PHASE_CTRL))

        ' Phase is cut to one byte, ORed with pvt_TXH_PHASE_CORR and shifted into bits 15-8 above
        ' the gain byte. Example: gain 0x56, phase 0x20 and correction 0x01 give 0x2156.
        Dim combinedValue_TXH_SET As UInteger = combinedValue_TXH_SET_GAINCTRL Or ((((CUInt(fld_TXH_PHASE_CTRL.GetValue(Me)) And &HFFUI) Or pvt_TXH_PHASE_CORR) << 8) + 0UI)
        WriteRegister(ADDRs_TXH_SET, combinedValue_TXH_SET, pvt_REGISTER_LOAD_IMMEDIATE, CByte(255))

        ' When auto-store is on, the same gain and phase bytes are also saved in the local TX VGA
        ' LUT. Channel n goes to entry n-1, so channel 1 fills entry 0.
        If pvt_autoStoreSetValuesInLUT Then
            Dim entry As New F5xx8_DLL.LutEntry
            entry.gainValue = combinedValue_TXH_SET_GAINCTRL
            ' Unlike the register path, there is no masking here. CByte throws an
            ' OverflowException if the phase field or the correction exceeds 255.
            entry.phaseValue = (CByte(fld_TXH_PHASE_CTRL.GetValue(Me)) Or CByte(pvt_TXH_PHASE_CORR))

            WriteLutLocal(FBS_GUI_TX_INDEX, channel - 1, F5xx8_DLL.LUT_SELECT.TXVGALUT, entry, 255)
        End If
        Return argvalues
    End Function

    ''' <summary>
    ''' The whole register is a single 16-bit spare field. The 65535 mask keeps only the low 16
    ''' bits.
    ''' </summary>
    Public Overridable Function Write_TXH_SPARE1() As List(Of KeyValuePair(Of String, UShort))
        Dim argvalues As List(Of KeyValuePair(Of String, UShort)) = New List(Of KeyValuePair(Of String, UShort))()
        Dim ADDRs_TXH_SPARE1 As Byte = meType.GetProperty("REG_TXH_SPARE1_ADDR", BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.IgnoreCase).GetValue(Me)
        argvalues.Add(New KeyValuePair(Of String, UShort)("REGISTER", CType(ADDRs_TXH_SPARE1, UShort)))

        Dim fld_RSV_TXH_SPARE1 As System.Reflection.FieldInfo = meType.GetField("pvt_RSV_TXH_SPARE1", BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.IgnoreCase)
        Dim value_RSV_TXH_SPARE1 As UShort = fld_RSV_TXH_SPARE1.GetValue(Me)
        argvalues.Add(New KeyValuePair(Of String, UShort)("RSV_TXH_SPARE1", value_RSV_TXH_SPARE1))
        Dim combinedValue_TXH_SPARE1 As UInteger = ((CUInt(fld_RSV_TXH_SPARE1.GetValue(Me)) And 65535UI) << 0) + 0UI
        WriteRegister(ADDRs_TXH_SPARE1, combinedValue_TXH_SPARE1, pvt_REGISTER_LOAD_IMMEDIATE, CByte(255))
        Return argvalues
    End Function

    ''' <summary>
    ''' Works the same way as Write_TXH_SPARE1, but on its own address and field.
    ''' </summary>
    Public Overridable Function Write_TXH_SPARE2() As List(Of KeyValuePair(Of String, UShort))
        Dim argvalues As List(Of KeyValuePair(Of String, UShort)) = New List(Of KeyValuePair(Of String, UShort))()
        Dim ADDRs_TXH_SPARE2 As Byte = meType.GetProperty("REG_TXH_SPARE2_ADDR", BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.IgnoreCase).GetValue(Me)
        argvalues.Add(New KeyValuePair(Of String, UShort)("REGISTER", CType(ADDRs_TXH_SPARE2, UShort)))

        Dim fld_RSV_TXH_SPARE2 As System.Reflection.FieldInfo = meType.GetField("pvt_RSV_TXH_SPARE2", BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.IgnoreCase)
        Dim value_RSV_TXH_SPARE2 As UShort = fld_RSV_TXH_SPARE2.GetValue(Me)
        argvalues.Add(New KeyValuePair(Of String, UShort)("RSV_TXH_SPARE2", value_RSV_TXH_SPARE2))
        Dim combinedValue_TXH_SPARE2 As UInteger = ((CUInt(fld_RSV_TXH_SPARE2.GetValue(Me)) And 65535UI) << 0) + 0UI
        WriteRegister(ADDRs_TXH_SPARE2, combinedValue_TXH_SPARE2, pvt_REGISTER_LOAD_IMMEDIATE, CByte(255))
        Return argvalues
    End Function

    ''' <summary>
    ''' Per-channel word layout: bits 15-4 RSV (12 bits), 3 GAIN_MODE, 2-0 CH_BIAS. Example: RSV=0,
    ''' GAIN_MODE=1, CH_BIAS=5 gives 0x8+0x5 = 0xD.
    ''' </summary>
    Public Overridable Function Write_TXV_BIAS(ByRef channel As Byte) As List(Of KeyValuePair(Of String, UShort))
        Dim argvalues As List(Of KeyValuePair(Of String, UShort)) = New List(Of KeyValuePair(Of String, UShort))()
        Dim ADDRs_TXV_BIAS As Byte = meType.GetProperty(String.Format("REG_TXV_BIAS_{0}_ADDR", channel), BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.IgnoreCase).GetValue(Me)
        argvalues.Add(New KeyValuePair(Of String, UShort)("REGISTER", CType(ADDRs_TXV_BIAS, UShort)))

        ' Field names take the form pvt_<name>_<channel>, so channel 2 reads pvt_RSV_TXV_BIAS_2.
        ' The list keys drop the "pvt_" prefix but keep the channel suffix.
        Dim fld_RSV_TXV_BIAS_x As System.Reflection.FieldInfo = meType.GetField(String.Format("pvt_RSV_TXV_BIAS_{0}", channel), BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.IgnoreCase)
        Dim value_RSV_TXV_BIAS_x As UShort = fld_RSV_TXV_BIAS_x.GetValue(Me)
        argvalues.Add(New KeyValuePair(Of String, UShort)(String.Format("RSV_TXV_BIAS_{0}", channel), value_RSV_TXV_BIAS_x))
        Dim fld_TXV_CH_BIAS_x As System.Reflection.FieldInfo = meType.GetField(String.Format("pvt_TXV_CH_BIAS_{0}", channel), BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.IgnoreCase)
        Dim value_TXV_CH_BIAS_x As UShort = fld_TXV_CH_BIAS_x.GetValue(Me)
        argvalues.Add(New KeyValuePair(Of String, UShort)(String.Format("TXV_CH_BIAS_{0}", channel), value_TXV_CH_BIAS_x))
        Dim fld_TXV_GAIN_MODE_x As System.Reflection.FieldInfo = meType.GetField(String.Format("pvt_TXV_GAIN_MODE_{0}", channel), BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.IgnoreCase)
        Dim value_TXV_GAIN_MODE_x As UShort = fld_TXV_GAIN_MODE_x.GetValue(Me)
        argvalues.Add(New KeyValuePair(Of String, UShort)(String.Format("TXV_GAIN_MODE_{0}", channel), value_TXV_GAIN_MODE_x))
        ' GAIN_MODE is placed at bit 3, between RSV and CH_BIAS, even though it is listed after
        ' CH_BIAS. A CH_BIAS above 7 loses its upper bits.
        Dim combinedValue_TXV_BIAS_x As UInteger = ((CUInt(fld_RSV_TXV_BIAS_x.GetValue(Me)) And 4095UI) << 4) + ((CUInt(fld_TXV_GAIN_MODE_x.GetValue(Me)) And 1UI) << 3) + ((CUInt(fld_TXV_CH_BIAS_x.GetValue(Me)) And 7UI) << 0) + 0UI
        WriteRegister(ADDRs_TXV_BIAS, combinedValue_TXV_BIAS_x, pvt_REGISTER_LOAD_IMMEDIATE, CByte(255))
        Return argvalues
    End Function
End Class
