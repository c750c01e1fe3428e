' Packs transmit-path and VLUT settings held in this object's private fields into 16-bit register
' words and sends each one to the device. Each Write_ function finds its register address through
' a reflected REG_..._ADDR property and each field through a reflected pvt_ field. It records
' those values as name/value pairs, with "REGISTER" first, then masks and shifts the fields into
' one word and passes it to WriteRegister with pvt_REGISTER_LOAD_IMMEDIATE. The returned pairs
' hold the field values as stored, unmasked, while the written word keeps only the bits that fit
' each slot. Write_TXV_SET works per channel: its gain comes either from fields or from
' pvt_TxGainLut, and it can mirror the written gain and phase into a local LUT through
' WriteLutLocal.
Imports System.ComponentModel
Imports System.Reflection

Partial Public Class F5xx8
    Implements INotifyPropertyChanged

#Region "Programming Model / State Machine Programming functions"

    ''' <summary>
    ''' Builds the TXV_DRV word: RSV in bits 15-13, INPUTRTUNE in bit 12, INTERCTUNE in bits 11-10,
    ''' INPUTCTUNE in bits 9-8, PT in bit 7, CASCBIAS in bits 6-4 and BIAS in bits 3-0. The returned
    ''' list shows the fields in a different order from their bit positions.
    ''' </summary>
    Public Overridable Function Write_TXV_DRV() As List(Of KeyValuePair(Of String, UShort))
        Dim ret As New List(Of KeyValuePair(Of String, UShort))

        '
        'REGISTER 
        '
        Dim regAddr As Byte = CByte(Me.meType.GetProperty("REG_TXV_DRV_ADDR", BindingFlags.IgnoreCase Or BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic).GetValue(Me))
        ' The property lookup ignores case and includes non-public members. A missing property
        ' makes GetProperty return Nothing, so the call fails with NullReferenceException. CByte
        ' throws OverflowException if the address exceeds 255.
        ret.Add(New KeyValuePair(Of String, UShort)("REGISTER", regAddr))

        '
        'RSV_TXV_DRV
        '
        Dim FState_RSV_TXV_DRV As FieldInfo = Me.meType.GetField("pvt_RSV_TXV_DRV", BindingFlags.IgnoreCase Or BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        ' GetValue returns Object, and it is converted to UShort on assignment. A stored value
        ' below 0 or above 65535 throws OverflowException here, before anything is written.
        Dim value_RSV_TXV_DRV As UShort = FState_RSV_TXV_DRV.GetValue(Me)
        ret.Add(New KeyValuePair(Of String, UShort)("RSV_TXV_DRV", value_RSV_TXV_DRV))

        '
        'TXV_DA_BIAS
        '
        Dim FState_TXV_DA_BIAS As FieldInfo = Me.meType.GetField("pvt_TXV_DA_BIAS", BindingFlags.IgnoreCase Or BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        Dim value_TXV_DA_BIAS As UShort = FState_TXV_DA_BIAS.GetValue(Me)
        ret.Add(New KeyValuePair(Of String, UShort)("TXV_DA_BIAS", value_TXV_DA_BIAS))

        '
        'TXV_DA_CASCBIAS
        '
        Dim FState_TXV_DA_CASCBIAS As FieldInfo = Me.meType.GetField("pvt_TXV_DA_CASCBIAS", BindingFlags.IgnoreCase Or BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        Dim value_TXV_DA_CASCBIAS As UShort = FState_TXV_DA_CASCBIAS.GetValue(Me)
        ret.Add(New KeyValuePair(Of String, UShort)("TXV_DA_CASCBIAS", value_TXV_DA_CASCBIAS))

        '
        'TXV_DA_INPUTCTUNE
        '
        Dim FState_TXV_DA_INPUTCTUNE As FieldInfo = Me.meType.GetField("pvt_TXV_DA_INPUTCTUNE", BindingFlags.IgnoreCase Or BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        Dim value_TXV_DA_INPUTCTUNE As UShort = FState_TXV_DA_INPUTCTUNE.GetValue(Me)
        ret.Add(New KeyValuePair(Of String, UShort)("TXV_DA_INPUTCTUNE", value_TXV_DA_INPUTCTUNE))

        '
        'TXV_DA_INPUTRTUNE
        '
        Dim FState_TXV_DA_INPUTRTUNE As FieldInfo = Me.meType.GetField("pvt_TXV_DA_INPUTRTUNE", BindingFlags.IgnoreCase Or BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        Dim value_TXV_DA_INPUTRTUNE As UShort = FState_TXV_DA_INPUTRTUNE.GetValue(Me)
        ret.Add(New KeyValuePair(Of String, UShort)("TXV_DA_INPUTRTUNE", value_TXV_DA_INPUTRTUNE))

        '
        'TXV_DA_INTERCTUNE
        '
        Dim FState_TXV_DA_INTERCTUNE As FieldInfo = Me.meType.GetField("pvt_TXV_DA_INTERCTUNE", BindingFlags.IgnoreCase Or BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        Dim value_TXV_DA_INTERCTUNE As UShort = FState_TXV_DA_INTERCTUNE.GetValue(Me)
        ret.Add(New KeyValuePair(Of String, UShort)("TXV_DA_INTERCTUNE", value_TXV_DA_INTERCTUNE))

        '
        'TXV_DA_PT
        '
        Dim FState_TXV_DA_PT As FieldInfo = Me.meType.GetField("pvt_TXV_DA_PT", BindingFlags.IgnoreCase Or BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        Dim value_TXV_DA_PT As UShort = FState_TXV_DA_PT.GetValue(Me)
        ret.Add(New KeyValuePair(Of String, UShort)("TXV_DA_PT", value_TXV_DA_PT))

        ' Each field is read again from state and masked to its slot width before shifting, so the
        ' slots never overlap and + acts like Or. Example: INPUTRTUNE=1, INTERCTUNE=2,
        ' INPUTCTUNE=3, PT=1, CASCBIAS=5, BIAS=&HA gives &H1000+&H800+&H300+&H80+&H50+&HA =
        ' &H1BDA. A BIAS of &H13 would appear as &H13 in the list but only its low nibble, 3,
        ' reaches the register.
        Dim registerWord As UInt32 = ((CUInt(FState_RSV_TXV_DRV.GetValue(Me)) And &H7UI) << 1 * 13) +
                                 ((CUInt(FState_TXV_DA_INPUTRTUNE.GetValue(Me)) And &H1UI) << 1 * 12) +
                                 ((CUInt(FState_TXV_DA_INTERCTUNE.GetValue(Me)) And &H3UI) << 1 * 10) +
                                 ((CUInt(FState_TXV_DA_INPUTCTUNE.GetValue(Me)) And &H3UI) << 1 * 8) +
                                 ((CUInt(FState_TXV_DA_PT.GetValue(Me)) And &H1UI) << 1 * 7) +
                                 ((CUInt(FState_TXV_DA_CASCBIAS.GetValue(Me)) And &H7UI) << 1 * 4) +
                                 ((CUInt(FState_TXV_DA_BIAS.GetValue(Me)) And &HFUI) << 1 * 0) + 0UI
        ' The device write happens only after every field has been read and listed. If
        ' WriteRegister throws, the caller gets no list.
        WriteRegister(regAddr,
          registerWord, pvt_REGISTER_LOAD_IMMEDIATE, 255)

        Return ret
    End Function

    ''' <summary>
    ''' Uses the same bit layout as TXV_DRV with other fields: RSV in 15-13, FB in 12, BIASR in
    ''' 11-10, CASCCAP in 9-8, BG in 7, CASCBIAS in 6-4 and BIAS in 3-0.
    ''' </summary>
    Public Overridable Function Write_TXV_PA() As List(Of KeyValuePair(Of String, UShort))
        Dim ret As New List(Of KeyValuePair(Of String, UShort))

        '
        'REGISTER 
        '
        Dim regAddr As Byte = CByte(Me.meType.GetProperty("REG_TXV_PA_ADDR", BindingFlags.IgnoreCase Or BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic).GetValue(Me))
        ret.Add(New KeyValuePair(Of String, UShort)("REGISTER", regAddr))

        '
        'RSV_TXV_PA
        '
        Dim FState_RSV_TXV_PA As FieldInfo = Me.meType.GetField("pvt_RSV_TXV_PA", BindingFlags.IgnoreCase Or BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        Dim value_RSV_TXV_PA As UShort = FState_RSV_TXV_PA.GetValue(Me)
        ret.Add(New KeyValuePair(Of String, UShort)("RSV_TXV_PA", value_RSV_TXV_PA))

        '
        'TXV_PA_BG
        '
        Dim FState_TXV_PA_BG As FieldInfo = Me.meType.GetField("pvt_TXV_PA_BG", BindingFlags.IgnoreCase Or BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        Dim value_TXV_PA_BG As UShort = FState_TXV_PA_BG.GetValue(Me)
        ret.Add(New KeyValuePair(Of String, UShort)("TXV_PA_BG", value_TXV_PA_BG))

        '
        'TXV_PA_BIAS
        '
        Dim FState_TXV_PA_BIAS As FieldInfo = Me.meType.GetField("pvt_TXV_PA_BIAS", BindingFlags.IgnoreCase Or BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        Dim value_TXV_PA_BIAS As UShort = FState_TXV_PA_BIAS.GetValue(Me)
        ret.Add(New KeyValuePair(Of String, UShort)("TXV_PA_BIAS", value_TXV_PA_BIAS))

        '
        'TXV_PA_BIASR
        '
        Dim FState_TXV_PA_BIASR As FieldInfo = Me.meType.GetField("pvt_TXV_PA_BIASR", BindingFlags.IgnoreCase Or BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        Dim value_TXV_PA_BIASR As UShort = FState_TXV_PA_BIASR.GetValue(Me)
        ret.Add(New KeyValuePair(Of String, UShort)("TXV_PA_BIASR", value_TXV_PA_BIASR))

        '
        'TXV_PA_CASCBIAS
        '
        Dim FState_TXV_PA_CASCBIAS As FieldInfo = Me.meType.GetField("pvt_TXV_PA_CASCBIAS", BindingFlags.IgnoreCase Or BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        Dim value_TXV_PA_CASCBIAS As UShort = FState_TXV_PA_CASCBIAS.GetValue(Me)
        ret.Add(New KeyValuePair(Of String, UShort)("TXV_PA_CASCBIAS", value_TXV_PA_CASCBIAS))

        '
        'TXV_PA_CASCCAP
        '
        Dim FState_TXV_PA_CASCCAP As FieldInfo = Me.meType.GetField("pvt_TXV_PA_CASCCAP", BindingFlags.IgnoreCase Or BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        Dim value_TXV_PA_CASCCAP As UShort = FState_TXV_PA_CASCCAP.GetValue(Me)
        ret.Add(New KeyValuePair(Of String, UShort)("TXV_PA_CASCCAP", value_TXV_PA_CASCCAP))

        '
        'TXV_PA_FB
        '
        Dim FState_TXV_PA_FB As FieldInfo = Me.meType.GetField("pvt_TXV_PA_FB", BindingFlags.IgnoreCase Or BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        Dim value_TXV_PA_FB As UShort = FState_TXV_PA_FB.GetValue(Me)
        ret.Add(New KeyValuePair(Of String, UShort)("TXV_PA_FB", value_TXV_PA_FB))

        ' Example: FB=1, BIASR=1, CASCCAP=2, BG=0, CASCBIAS=3, BIAS=4 gives
        ' &H1000+&H400+&H200+&H30+&H4 = &H1634. Bits above each mask are dropped from the word,
        ' though the list still reports the full values.
        Dim registerWord As UInt32 = ((CUInt(FState_RSV_TXV_PA.GetValue(Me)) And &H7UI) << 1 * 13) +
                                 ((CUInt(FState_TXV_PA_FB.GetValue(Me)) And &H1UI) << 1 * 12) +
                                 ((CUInt(FState_TXV_PA_BIASR.GetValue(Me)) And &H3UI) << 1 * 10) +
                                 ((CUInt(FState_TXV_PA_CASCCAP.GetValue(Me)) And &H3UI) << 1 * 8) +
                                 ((CUInt(FState_TXV_PA_BG.GetValue(Me)) And &H1UI) << 1 * 7) +
                                 ((CUInt(FState_TXV_PA_CASCBIAS.GetValue(Me)) And &H7UI) << 1 * 4) +
                                 ((CUInt(FState_TXV_PA_BIAS.GetValue(Me)) And &HFUI) << 1 * 0) + 0UI
        WriteRegister(regAddr,
          registerWord, pvt_REGISTER_LOAD_IMMEDIATE, 255)

        Return ret
    End Function

    ''' <summary>
    ''' Packs three sub-blocks into one word: RSV in bits 15-13, PS_CORR in 12, PS_PT in 11, PS_BIAS
    ''' in 10-8, VGA2_PT in 7, VGA2_BIAS in 6-4, VGA1_PT in 3 and VGA1_BIAS in 2-0.
    ''' </summary>
    Public Overridable Function Write_TXV_PS_VGA() As List(Of KeyValuePair(Of String, UShort))
        Dim ret As New List(Of KeyValuePair(Of String, UShort))

        '
        'REGISTER 
        '
        Dim regAddr As Byte = CByte(Me.meType.GetProperty("REG_TXV_PS_VGA_ADDR", BindingFlags.IgnoreCase Or BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic).GetValue(Me))
        ret.Add(New KeyValuePair(Of String, UShort)("REGISTER", regAddr))

        '
        'RSV_TXV_PS_VGA
        '
        Dim FState_RSV_TXV_PS_VGA As FieldInfo = Me.meType.GetField("pvt_RSV_TXV_PS_VGA", BindingFlags.IgnoreCase Or BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        Dim value_RSV_TXV_PS_VGA As UShort = FState_RSV_TXV_PS_VGA.GetValue(Me)
        ret.Add(New KeyValuePair(Of String, UShort)("RSV_TXV_PS_VGA", value_RSV_TXV_PS_VGA))

        '
        'TXV_PS_BIAS
        '
        Dim FState_TXV_PS_BIAS As FieldInfo = Me.meType.GetField("pvt_TXV_PS_BIAS", BindingFlags.IgnoreCase Or BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        Dim value_TXV_PS_BIAS As UShort = FState_TXV_PS_BIAS.GetValue(Me)
        ret.Add(New KeyValuePair(Of String, UShort)("TXV_PS_BIAS", value_TXV_PS_BIAS))

        '
        'TXV_PS_CORR
        '
        Dim FState_TXV_PS_CORR As FieldInfo = Me.meType.GetField("pvt_TXV_PS_CORR", BindingFlags.IgnoreCase Or BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        Dim value_TXV_PS_CORR As UShort = FState_TXV_PS_CORR.GetValue(Me)
        ret.Add(New KeyValuePair(Of String, UShort)("TXV_PS_CORR", value_TXV_PS_CORR))

        '
        'TXV_PS_PT
        '
        Dim FState_TXV_PS_PT As FieldInfo = Me.meType.GetField("pvt_TXV_PS_PT", BindingFlags.IgnoreCase Or BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        Dim value_TXV_PS_PT As UShort = FState_TXV_PS_PT.GetValue(Me)
        ret.Add(New KeyValuePair(Of String, UShort)("TXV_PS_PT", value_TXV_PS_PT))

        '
        'TXV_VGA1_BIAS
        '
        Dim FState_TXV_VGA1_BIAS As FieldInfo = Me.meType.GetField("pvt_TXV_VGA1_BIAS", BindingFlags.IgnoreCase Or BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        Dim value_TXV_VGA1_BIAS As UShort = FState_TXV_VGA1_BIAS.GetValue(Me)
        ret.Add(New KeyValuePair(Of String, UShort)("TXV_VGA1_BIAS", value_TXV_VGA1_BIAS))

        '
        'TXV_VGA1_PT
        '
        Dim FState_TXV_VGA1_PT As FieldInfo = Me.meType.GetField("pvt_TXV_VGA1_PT", BindingFlags.IgnoreCase Or BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        Dim value_TXV_VGA1_PT As UShort = FState_TXV_VGA1_PT.GetValue(Me)
        ret.Add(New KeyValuePair(Of String, UShort)("TXV_VGA1_PT", value_TXV_VGA1_PT))

        '
        'TXV_VGA2_BIAS
        '
        Dim FState_TXV_VGA2_BIAS As FieldInfo = Me.meType.GetField("pvt_TXV_VGA2_BIAS", BindingFlags.IgnoreCase Or BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        Dim value_TXV_VGA2_BIAS As UShort = FState_TXV_VGA2_BIAS.GetValue(Me)
        ret.Add(New KeyValuePair(Of String, UShort)("TXV_VGA2_BIAS", value_TXV_VGA2_BIAS))

        '
        'TXV_VGA2_PT
        '
        Dim FState_TXV_VGA2_PT As FieldInfo = Me.meType.GetField("pvt_TXV_VGA2_PT", BindingFlags.IgnoreCase Or BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        Dim value_TXV_VGA2_PT As UShort = FState_TXV_VGA2_PT.GetValue(Me)
        ret.Add(New KeyValuePair(Of String, UShort)("TXV_VGA2_PT", value_TXV_VGA2_PT))

        ' Every bias is 3 bits wide and every PT or CORR is 1 bit. Example: PS_BIAS=6, VGA2_PT=1,
        ' VGA2_BIAS=2, VGA1_PT=1, VGA1_BIAS=7 gives &H600+&H80+&H20+&H8+&H7 = &H6AF.
        Dim registerWord As UInt32 = ((CUInt(FState_RSV_TXV_PS_VGA.GetValue(Me)) And &H7UI) << 1 * 13) +
                                 ((CUInt(FState_TXV_PS_CORR.GetValue(Me)) And &H1UI) << 1 * 12) +
                                 ((CUInt(FState_TXV_PS_PT.GetValue(Me)) And &H1UI) << 1 * 11) +
                                 ((CUInt(FState_TXV_PS_BIAS.GetValue(Me)) And &H7UI) << 1 * 8) +
                                 ((CUInt(FState_TXV_VGA2_PT.GetValue(Me)) And &H1UI) << 1 * 7) +
                                 ((CUInt(FState_TXV_VGA2_BIAS.GetValue(Me)) And &H7UI) << 1 * 4) +
                                 ((CUInt(FState_TXV_VGA1_PT.GetValue(Me)) And &H1UI) << 1 * 3) +
                                 ((CUInt(FState_TXV_VGA1_BIAS.GetValue(Me)) And &H7UI) << 1 * 0) + 0UI
        WriteRegister(regAddr,
          registerWord, pvt_REGISTER_LOAD_IMMEDIATE, 255)

        Return ret
    End Function

    ''' <summary>
    ''' Writes one channel's gain and phase word. The channel number is formatted in decimal into
    ''' every reflected name, so channel 3 reads REG_TXV_SET_3_ADDR, pvt_TXV_GAIN_CTRL_3 and
    ''' pvt_TXV_PHASE_CTRL_3. Any channel without matching members fails with
    ''' NullReferenceException. The channel parameter is ByRef but is never assigned here.
    ''' </summary>
    Public Overridable Function Write_TXV_SET(ByRef channel As Byte) As List(Of KeyValuePair(Of String, UShort))
        Dim ret As New List(Of KeyValuePair(Of String, UShort))

        '
        'REGISTER 
        '
        Dim regAddr As Byte = CByte(Me.meType.GetProperty(String.Format("REG_TXV_SET_{0}_ADDR", channel), BindingFlags.IgnoreCase Or BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic).GetValue(Me))
        ret.Add(New KeyValuePair(Of String, UShort)("REGISTER", regAddr))

        ' The gain ends up in the low byte of the word, and both branches below assign it before
        ' it is used.
        Dim gain_Register As UInt32 = 0

        ' Direct mode: the gain comes from the channel's own GAIN_CTRL field plus the shared
        ' pvt_TXV_GAIN_CORR, and both are listed.
        If pvt_TX_VGA_LUT_ENABLED = False Then

            '
            'TXV_GAIN_CTRL
            '
            Dim FiState_TXV_GAIN_CTRL As FieldInfo = Me.meType.GetField(String.Format("pvt_TXV_GAIN_CTRL_{0}", channel), BindingFlags.IgnoreCase Or BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
            Dim value_TXV_GAIN_CTRL As UShort = FiState_TXV_GAIN_CTRL.GetValue(Me)
            ret.Add(New KeyValuePair(Of String, UShort)(String.Format("TXV_GAIN_CTRL_{0}", channel), value_TXV_GAIN_CTRL))


            '
            'TXV_GAIN_CORR
            '
            ret.Add(New KeyValuePair(Of String, UShort)("TXV_GAIN_CORR", pvt_TXV_GAIN_CORR))

            ' The mask &HFC clears bits 1-0 of the control value, and the correction is ORed in
            ' unmasked. Example: GAIN_CTRL=&H57 becomes &H54, and with a correction of 2 the gain
            ' is &H56.
            gain_Register = (CUInt(FiState_TXV_GAIN_CTRL.GetValue(Me)) And &HFCUI) << 1 * 0 Or pvt_TXV_GAIN_CORR
        Else
            ' LUT mode: the channel's LUT value is used only as a key into pvt_TxGainLut. The
            ' GAIN_CTRL field is not read in this branch.
            Dim value_TXV_VGA_LUT_VALUE As UShort = Me.meType.GetField(String.Format("pvt_TXV_VGA_LUT_VALUE_{0}", channel), BindingFlags.IgnoreCase Or BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic).GetValue(Me)
            gain_Register = 0

            ' Now find in LUT the right settings for the VGA
            If pvt_TxGainLut.ContainsKey(value_TXV_VGA_LUT_VALUE) Then
                ' read the setings from the LUT and put the value in the internal tables
                gain_Register = pvt_TxGainLut(value_TXV_VGA_LUT_VALUE)
                ' The looked-up gain, with bits 1-0 cleared, is written back into
                ' pvt_TXV_GAIN_CTRL_<channel>. This keeps the field in step with what the device
                ' receives, so a later direct-mode write starts from the same setting.
                Me.meType.GetField(String.Format("pvt_TXV_GAIN_CTRL_{0}", channel), BindingFlags.IgnoreCase Or BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic).SetValue(Me, CUShort(gain_Register And &HFCUL))
            Else
                ' A key absent from pvt_TxGainLut aborts before any register write. The GAIN_CTRL
                ' field is then left unchanged.
                Throw New Exception("Invalid Tx VGA Lookup Table.")
            End If

            ' This pair's name keeps the pvt_ prefix, and its value is the gain word taken from
            ' the table, not the lookup key.
            ret.Add(New KeyValuePair(Of String, UShort)(String.Format("pvt_TXV_VGA_LUT_VALUE_{0}", channel), CUShort(gain_Register)))
        End If

        '
        'TXV_PHASE_CTRL
        '
        Dim FiState_TXV_PHASE_CTRL As FieldInfo = Me.meType.GetField(String.Format("pvt_TXV_PHASE_CTRL_{0}", channel), BindingFlags.IgnoreCase Or BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        Dim value_TXV_PHASE_CTRL As UShort = FiState_TXV_PHASE_CTRL.GetValue(Me)
        ' The phase is listed as stored, before masking and before the correction is applied.
        ret.Add(New KeyValuePair(Of String, UShort)(String.Format("TXV_PHASE_CTRL_{0}", channel), value_TXV_PHASE_CTRL))

        ' Inside the parentheses And binds tighter than Or, so the phase is masked to 8 bits and
        ' then ORed with pvt_TXV_PHASE_CORR before shifting into bits 15-8. Example: gain &H56,
        ' phase &H20, correction 1 gives &H2100+&H56 = &H2156.
        Dim registerWord As UInt32 = gain_Register +
                                 ((CUInt(FiState_TXV_PHASE_CTRL.GetValue(Me)) And &HFFUI Or pvt_TXV_PHASE_CORR) << 1 * 8)
        ' Both gain sources, direct and LUT, reach the device through this single write.
        WriteRegister(regAddr,
          registerWord, pvt_REGISTER_LOAD_IMMEDIATE, 255)

        If pvt_autoStoreSetValuesInLUT Then
            ' The table entry takes the gain exactly as written to the register word. CByte
            ' throws OverflowException if the gain word
            ' exceeds 255. The phase is not masked here, so CByte also throws if the phase
            ' field exceeds 255.
            Dim lutEntry As New F5xx8_DLL.LutEntry With
                 {
                     .gainValue = CByte(gain_Register),
                     .phaseValue = CByte(FiState_TXV_PHASE_CTRL.GetValue(Me)) Or CByte(pvt_TXV_PHASE_CORR)
                 }
            ' The LUT index is channel - 1, so channel 1 maps to slot 0. Channel 0 produces -1,
            ' and CByte throws OverflowException after the register has already been written.
            Me.WriteLutLocal(FBS_GUI_TX_INDEX, CByte(channel - 1), F5xx8_DLL.LUT_SELECT.MODE0_SET, lutEntry, 255)
        End If

        Return ret
    End Function

    ''' <summary>
    ''' The whole register is one 16-bit field with no other slots.
    ''' </summary>
    Public Overridable Function Write_TXV_SPARE1() As List(Of KeyValuePair(Of String, UShort))
        Dim ret As New List(Of KeyValuePair(Of String, UShort))

        '
        'REGISTER 
        '
        Dim regAddr As Byte = CByte(Me.meType.GetProperty("REG_TXV_SPARE1_ADDR", BindingFlags.IgnoreCase Or BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic).GetValue(Me))
        ret.Add(New KeyValuePair(Of String, UShort)("REGISTER", regAddr))

        '
        'RSV_TXV_SPARE1
        '
        Dim FState_RSV_TXV_SPARE1 As FieldInfo = Me.meType.GetField("pvt_RSV_TXV_SPARE1", BindingFlags.IgnoreCase Or BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        Dim value_RSV_TXV_SPARE1 As UShort = FState_RSV_TXV_SPARE1.GetValue(Me)
        ret.Add(New KeyValuePair(Of String, UShort)("RSV_TXV_SPARE1", value_RSV_TXV_SPARE1))

        ' The &HFFFF mask keeps the low 16 bits, so the full stored value is written with no
        ' shift.
        Dim registerWord As UInt32 = ((CUInt(FState_RSV_TXV_SPARE1.GetValue(Me)) And &HFFFFUI) << 1 * 0) + 0UI
        WriteRegister(regAddr,
          registerWord, pvt_REGISTER_LOAD_IMMEDIATE, 255)

        Return ret
    End Function

    ''' <summary>
    ''' Same single-field scheme as SPARE1, applied to its own address and field.
    ''' </summary>
    Public Overridable Function Write_TXV_SPARE2() As List(Of KeyValuePair(Of String, UShort))
        Dim ret As New List(Of KeyValuePair(Of String, UShort))

        '
        'REGISTER 
        '
        Dim regAddr As Byte = CByte(Me.meType.GetProperty("REG_TXV_SPARE2_ADDR", BindingFlags.IgnoreCase Or BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic).GetValue(Me))
        ret.Add(New KeyValuePair(Of String, UShort)("REGISTER", regAddr))

        '
        'RSV_TXV_SPARE2
        '
        Dim FState_RSV_TXV_SPARE2 As FieldInfo = Me.meType.GetField("pvt_RSV_TXV_SPARE2", BindingFlags.IgnoreCase Or BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        Dim value_RSV_TXV_SPARE2 As UShort = FState_RSV_TXV_SPARE2.GetValue(Me)
        ret.Add(New KeyValuePair(Of String, UShort)("RSV_TXV_SPARE2", value_RSV_TXV_SPARE2))

        ' The field is masked to 16 bits and written unshifted, exactly as in SPARE1.
        Dim registerWord As UInt32 = ((CUInt(FState_RSV_TXV_SPARE2.GetValue(Me)) And &HFFFFUI) << 1 * 0) + 0UI
        WriteRegister(regAddr,
          registerWord, pvt_REGISTER_LOAD_IMMEDIATE, 255)

        Return ret
    End Function

    ''' <summary>
    ''' Builds the VLUT word: TRN in bit 14, the LUT pointer from bit 4 upward, and the four enable
    ''' flags V4 down to V1 in bits 3-0.
    ''' </summary>
    Public Overridable Function Write_VLUT() As List(Of KeyValuePair(Of String, UShort))
        Dim ret As New List(Of KeyValuePair(Of String, UShort))

        '
        'REGISTER 
        '
        Dim regAddr As Byte = CByte(Me.meType.GetProperty("REG_VLUT_ADDR", BindingFlags.IgnoreCase Or BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic).GetValue(Me))
        ret.Add(New KeyValuePair(Of String, UShort)("REGISTER", regAddr))

        '
        'V1_EN
        '
        Dim FState_V1_EN As FieldInfo = Me.meType.GetField("pvt_V1_EN", BindingFlags.IgnoreCase Or BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        Dim value_V1_EN As UShort = FState_V1_EN.GetValue(Me)
        ret.Add(New KeyValuePair(Of String, UShort)("V1_EN", value_V1_EN))

        '
        'V2_EN
        '
        Dim FState_V2_EN As FieldInfo = Me.meType.GetField("pvt_V2_EN", BindingFlags.IgnoreCase Or BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        Dim value_V2_EN As UShort = FState_V2_EN.GetValue(Me)
        ret.Add(New KeyValuePair(Of String, UShort)("V2_EN", value_V2_EN))

        '
        'V3_EN
        '
        Dim FState_V3_EN As FieldInfo = Me.meType.GetField("pvt_V3_EN", BindingFlags.IgnoreCase Or BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        Dim value_V3_EN As UShort = FState_V3_EN.GetValue(Me)
        ret.Add(New KeyValuePair(Of String, UShort)("V3_EN", value_V3_EN))

        '
        'V4_EN
        '
        Dim FState_V4_EN As FieldInfo = Me.meType.GetField("pvt_V4_EN", BindingFlags.IgnoreCase Or BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        Dim value_V4_EN As UShort = FState_V4_EN.GetValue(Me)
        ret.Add(New KeyValuePair(Of String, UShort)("V4_EN", value_V4_EN))

        '
        'VLUT_PTR
        '
        Dim FState_VLUT_PTR As FieldInfo = Me.meType.GetField("pvt_VLUT_PTR", BindingFlags.IgnoreCase Or BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        Dim value_VLUT_PTR As UShort = FState_VLUT_PTR.GetValue(Me)
        ret.Add(New KeyValuePair(Of String, UShort)("VLUT_PTR", value_VLUT_PTR))

        '
        'VLUT_TRN
        '
        Dim FState_VLUT_TRN As FieldInfo = Me.meType.GetField("pvt_VLUT_TRN", BindingFlags.IgnoreCase Or BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        Dim value_VLUT_TRN As UShort = FState_VLUT_TRN.GetValue(Me)
        ret.Add(New KeyValuePair(Of String, UShort)("VLUT_TRN", value_VLUT_TRN))

        ' The pointer is masked with LUT_ADDRESS_MAX before the shift, so its effective width
        ' depends on that constant, not on a literal mask. Example for the low bits: V1=1, V3=1
        ' and the rest 0 gives &H5.
        Dim registerWord As UInt32 = ((CUInt(FState_VLUT_TRN.GetValue(Me)) And &H1UI) << 1 * 14) +
                                 ((CUInt(FState_VLUT_PTR.GetValue(Me)) And LUT_ADDRESS_MAX) << 1 * 4) +
                                 ((CUInt(FState_V4_EN.GetValue(Me)) And &H1UI) << 1 * 3) +
                                 ((CUInt(FState_V3_EN.GetValue(Me)) And &H1UI) << 1 * 2) +
                                 ((CUInt(FState_V2_EN.GetValue(Me)) And &H1UI) << 1 * 1) +
                                 ((CUInt(FState_V1_EN.GetValue(Me)) And &H1UI) << 1 * 0) + 0UI
        ' As in the other writers, the register is written only after all fields have been read
        ' into the returned list.
        WriteRegister(regAddr,
          registerWord, pvt_REGISTER_LOAD_IMMEDIATE, 255)

        Return ret
    End Function

#End Region

End Class
