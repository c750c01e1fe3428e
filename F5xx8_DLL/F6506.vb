''' <summary>
''' Models a transmit-only beamforming part on top of F5xx8: register fields live in cached pvt_
''' fields, and the ENV and ENH registers are packed from and unpacked into that cache through
''' reflection lookups by name. SetDevice accepts only DEVICE.F6506_2P5, loads the cached defaults
''' and records pvt_device, which SetDeviceDefaults, and therefore ProgramDeviceDefaults, check
''' before doing anything. ProgramDevice then sends the cache to the part one register at a time in
''' a fixed sequence and returns the name/value pairs that the Write_ calls report. RSV_ENV_7_0 and
''' RSV_ENH_7_0 read their register before returning when the I/O interface is open. When set, they
''' optionally read first, update the cache, write the whole register and raise a change
''' notification. Most receive-side members of the base class are overridden to throw one shared
''' exception object, while a few getters and one flag keep working.
''' </summary>
Public Class F6506
    Inherits F5xx8


    '**********************************************************
    ' Private variables
    '**********************************************************

    Private UNSUPPORTED_RX_FUNCTION_EXCEPTION As Exception = New Exception("F6506.vb No RX functionality in F6506 device.")

    ''' <summary>
    ''' Cached bits 7..0 of the ENV register. Read_ENV and Write_ENV reach it through the name
    ''' string "pvt_RSV_ENV_7_0" by reflection, not by direct reference. Renaming it without
    ''' updating those strings makes GetField return Nothing, and the next SetValue or GetValue
    ''' throws. Only the low eight bits reach the device: storing 300 (0x12C) sends 44 (0x2C), while
    ''' the cache keeps 300 until a later Read_ENV replaces it with what the part returns.
    ''' </summary>
    Private pvt_RSV_ENV_7_0 As UShort = 0
    ''' <summary>
    ''' Cached bits 7..0 of the ENH register, found by Read_ENH and Write_ENH through the name
    ''' string "pvt_RSV_ENH_7_0". It is subject to the same renaming and eight-bit truncation rules
    ''' as pvt_RSV_ENV_7_0.
    ''' </summary>
    Private pvt_RSV_ENH_7_0 As UShort = 0

    '**********************************************************
    ' Constructor
    '**********************************************************
    Public Sub New()
    End Sub

#Region "Additional Values For Property Grid"

    ''' <summary>
    ''' Names of the register address members surfaced through RegPropertyNames, each of the
    ''' REG_..._ADDR form that Write_ENV and Read_ENV use when they look up REG_ENV_ADDR by
    ''' reflection. Entries are ordered as plain text, so REG_DATA_ADC_10_ADDR precedes
    ''' REG_DATA_ADC_2_ADDR; anything that needs numeric order must sort for itself. The list holds
    ''' no REG_RX names, which matches the receive-side members of this class throwing.
    ''' </summary>
    Private _RegPropertyNames As List(Of String) = New List(Of String) From {
      "REG_ADC_CLK_CTRL_ADDR",
      "REG_ADC_CTRL_ADDR",
      "REG_ADC_SEL1_ADDR",
      "REG_ADC_SEL2_ADDR",
      "REG_BIST_ADDR",
      "REG_CHIP_ID_ADDR",
      "REG_CRC_RESULT_ADDR",
      "REG_CTRL_CFG_ADDR",
      "REG_DATA_ADC_1_ADDR",
      "REG_DATA_ADC_10_ADDR",
      "REG_DATA_ADC_11_ADDR",
      "REG_DATA_ADC_12_ADDR",
      "REG_DATA_ADC_13_ADDR",
      "REG_DATA_ADC_14_ADDR",
      "REG_DATA_ADC_15_ADDR",
      "REG_DATA_ADC_16_ADDR",
      "REG_DATA_ADC_17_ADDR",
      "REG_DATA_ADC_18_ADDR",
      "REG_DATA_ADC_19_ADDR",
      "REG_DATA_ADC_2_ADDR",
      "REG_DATA_ADC_20_ADDR",
      "REG_DATA_ADC_21_ADDR",
      "REG_DATA_ADC_22_ADDR",
      "REG_DATA_ADC_23_ADDR",
      "REG_DATA_ADC_24_ADDR",
      "REG_DATA_ADC_25_ADDR",
      "REG_DATA_ADC_26_ADDR",
      "REG_DATA_ADC_27_ADDR",
      "REG_DATA_ADC_28_ADDR",
      "REG_DATA_ADC_29_ADDR",
      "REG_DATA_ADC_3_ADDR",
      "REG_DATA_ADC_30_ADDR",
      "REG_DATA_ADC_31_ADDR",
      "REG_DATA_ADC_32_ADDR",
      "REG_DATA_ADC_4_ADDR",
      "REG_DATA_ADC_5_ADDR",
      "REG_DATA_ADC_6_ADDR",
      "REG_DATA_ADC_7_ADDR",
      "REG_DATA_ADC_8_ADDR",
      "REG_DATA_ADC_9_ADDR",
      "REG_DATA_OTP1_ADDR",
      "REG_DATA_OTP2_ADDR",
      "REG_DATA_OTP3_ADDR",
      "REG_DATA_OTP4_ADDR",
      "REG_DATA_OTP5_ADDR",
      "REG_DATA_OTP6_ADDR",
      "REG_DATA_OTP7_ADDR",
      "REG_DATA_OTP8_ADDR",
      "REG_DATA_PCM1_ADDR",
      "REG_DATA_PCM2_ADDR",
      "REG_DATA_PCM3_ADDR",
      "REG_ENH_ADDR",
      "REG_ENV_ADDR",
      "REG_HLUT_ADDR",
      "REG_MBIAS_ADDR",
      "REG_OTP_CTRL_ADDR",
      "REG_PCM_CTRL_ADDR",
      "REG_PDETH_ADDR",
      "REG_PDETV_ADDR",
      "REG_SENS_CTRL_ADDR",
      "REG_SENS_EN_ADDR",
      "REG_SPARE1_ADDR",
      "REG_SPARE2_ADDR",
      "REG_TXH_BIAS_1_ADDR",
      "REG_TXH_BIAS_2_ADDR",
      "REG_TXH_BIAS_3_ADDR",
      "REG_TXH_BIAS_4_ADDR",
      "REG_TXH_DRV_ADDR",
      "REG_TXH_PA_ADDR",
      "REG_TXH_PS_VGA_ADDR",
      "REG_TXH_SET_1_ADDR",
      "REG_TXH_SET_2_ADDR",
      "REG_TXH_SET_3_ADDR",
      "REG_TXH_SET_4_ADDR",
      "REG_TXH_SPARE1_ADDR",
      "REG_TXH_SPARE2_ADDR",
      "REG_TXV_BIAS_1_ADDR",
      "REG_TXV_BIAS_2_ADDR",
      "REG_TXV_BIAS_3_ADDR",
      "REG_TXV_BIAS_4_ADDR",
      "REG_TXV_DRV_ADDR",
      "REG_TXV_PA_ADDR",
      "REG_TXV_PS_VGA_ADDR",
      "REG_TXV_SET_1_ADDR",
      "REG_TXV_SET_2_ADDR",
      "REG_TXV_SET_3_ADDR",
      "REG_TXV_SET_4_ADDR",
      "REG_TXV_SPARE1_ADDR",
      "REG_TXV_SPARE2_ADDR",
      "REG_VLUT_ADDR"}

    ''' <summary>
    ''' Field names grouped by register. Within the enable, power-detector and sensor groups they
    ''' run from the highest channel number down, for example V4_EN before V1_EN and EXT_7 before
    ''' EXT_1, and the Boolean LNA_SW_GPIO_STATE comes last.
    ''' </summary>
    Protected settingsFileFields As List(Of String) = New List(Of String) From {
      "SHIFTREG_ADDR_EN",
      "SHIFTREG_ADDR_PROG",
      "SA_IDX",
      "STROBE_PROG",
      "H_TRN",
      "V_TRN",
      "H_EN",
      "V_EN",
      "VLUT_TRN",
      "VLUT_PTR",
      "V4_EN",
      "V3_EN",
      "V2_EN",
      "V1_EN",
      "HLUT_TRN",
      "HLUT_PTR",
      "H4_EN",
      "H3_EN",
      "H2_EN",
      "H1_EN",
      "SCTAT_CTRL",
      "SCTAT_TRIM",
      "SCTAT_EN",
      "PTAT2_SLOPE",
      "PTADJ",
      "VBG_SEL",
      "MBIAS_EN",
      "TSENS_SEL",
      "TSENS_EN",
      "HTX4_PDET_EN",
      "HTX3_PDET_EN",
      "HTX2_PDET_EN",
      "HTX1_PDET_EN",
      "VTX4_PDET_EN",
      "VTX3_PDET_EN",
      "VTX2_PDET_EN",
      "VTX1_PDET_EN",
      "PD_BIAS_BUF_PROF",
      "PD_BIAS_BUF_CTRL",
      "PD_BIAS_PROF",
      "PD_BIAS_CTRL",
      "PD_BIAS_EN",
      "TSENS_CHOPPER_EN",
      "EXT_7",
      "EXT_6",
      "EXT_5",
      "EXT_4",
      "EXT_3",
      "EXT_2",
      "EXT_1",
      "TSENSE_H4",
      "TSENSE_H3",
      "TSENSE_H2",
      "TSENSE_H1",
      "TSENSE_V4",
      "TSENSE_V3",
      "TSENSE_V2",
      "TSENSE_V1",
      "TSENSE_CORE",
      "PDREF_H4",
      "PDREF_H3",
      "PDREF_H2",
      "PDREF_H1",
      "PDREF_V4",
      "PDREF_V3",
      "PDREF_V2",
      "PDREF_V1",
      "PD_H4",
      "PD_H3",
      "PD_H2",
      "PD_H1",
      "PD_V4",
      "PD_V3",
      "PD_V2",
      "PD_V1",
      "IDC_TEST",
      "PD_DIFF_MODE",
      "OSC_FREQ",
      "OSC_EN",
      "AOUT_SEL",
      "AOUT_EN",
      "LSB_SEL",
      "CHOPPER_EN",
      "ADC_I_X2",
      "ADC_START",
      "ADC_AVG",
      "BASE_CLK_CTRL",
      "ADC_CLK_HIGH",
      "ADC_CLK_LOW",
      "TXV_PA_EN",
      "TXV_DA_EN",
      "TXV_PS_EN",
      "TXV_VGA2_EN",
      "TXV_VGA1_EN",
      "TXV_PA_FB",
      "TXV_PA_BIASR",
      "TXV_PA_CASCCAP",
      "TXV_PA_BG",
      "TXV_PA_CASCBIAS",
      "TXV_PA_BIAS",
      "TXV_DA_INPUTRTUNE",
      "TXV_DA_INTERCTUNE",
      "TXV_DA_INPUTCTUNE",
      "TXV_DA_PT",
      "TXV_DA_CASCBIAS",
      "TXV_DA_BIAS",
      "TXV_GAIN_CORR",
      "TXV_PHASE_CORR",
      "TXV_PS_CORR",
      "TXV_PS_PT",
      "TXV_PS_BIAS",
      "TXV_VGA2_PT",
      "TXV_VGA2_BIAS",
      "TXV_VGA1_PT",
      "TXV_VGA1_BIAS",
      "PDETV_ATEST",
      "PDETV_RANGE",
      "PDETV_AMPEN",
      "SW_BIAS_V",
      "TXH_PA_EN",
      "TXH_DA_EN",
      "TXH_PS_EN",
      "TXH_VGA2_EN",
      "TXH_VGA1_EN",
      "TXH_PA_FB",
      "TXH_PA_BIASR",
      "TXH_PA_CASCCAP",
      "TXH_PA_BG",
      "TXH_PA_CASCBIAS",
      "TXH_PA_BIAS",
      "TXH_DA_INPUTRTUNE",
      "TXH_DA_INTERCTUNE",
      "TXH_DA_INPUTCTUNE",
      "TXH_DA_PT",
      "TXH_DA_CASCBIAS",
      "TXH_DA_BIAS",
      "TXH_GAIN_CORR",
      "TXH_PHASE_CORR",
      "TXH_PS_CORR",
      "TXH_PS_PT",
      "TXH_PS_BIAS",
      "TXH_VGA2_PT",
      "TXH_VGA2_BIAS",
      "TXH_VGA1_PT",
      "TXH_VGA1_BIAS",
      "PDETH_ATEST",
      "PDETH_RANGE",
      "PDETH_AMPEN",
      "SW_BIAS_H",
      "TXV_PHASE_CTRL_1",
      "TXV_GAIN_CTRL_1",
      "TXV_PHASE_CTRL_2",
      "TXV_GAIN_CTRL_2",
      "TXV_PHASE_CTRL_3",
      "TXV_GAIN_CTRL_3",
      "TXV_PHASE_CTRL_4",
      "TXV_GAIN_CTRL_4",
      "TXV_GAIN_MODE_1",
      "TXV_CH_BIAS_1",
      "TXV_GAIN_MODE_2",
      "TXV_CH_BIAS_2",
      "TXV_GAIN_MODE_3",
      "TXV_CH_BIAS_3",
      "TXV_GAIN_MODE_4",
      "TXV_CH_BIAS_4",
      "TXH_PHASE_CTRL_1",
      "TXH_GAIN_CTRL_1",
      "TXH_PHASE_CTRL_2",
      "TXH_GAIN_CTRL_2",
      "TXH_PHASE_CTRL_3",
      "TXH_GAIN_CTRL_3",
      "TXH_PHASE_CTRL_4",
      "TXH_GAIN_CTRL_4",
      "TXH_GAIN_MODE_1",
      "TXH_CH_BIAS_1",
      "TXH_GAIN_MODE_2",
      "TXH_CH_BIAS_2",
      "TXH_GAIN_MODE_3",
      "TXH_CH_BIAS_3",
      "TXH_GAIN_MODE_4",
      "TXH_CH_BIAS_4",
      "LNA_SW_GPIO_STATE"}

    ''' <summary>
    ''' Text returned unchanged by both GetDeviceInfo overloads. Lines are joined with vbCrLf, and a
    ''' bare vbCrLf inserts an empty line between groups. As a Const it belongs to the type, so it
    ''' can be read as F6506.F6506_DEVICE_INFO without creating an instance.
    ''' </summary>
    Public Const F6506_DEVICE_INFO As String = "F6506" & vbCrLf &
        "Dual 4-Ch Tx Active Beamforming IC" & vbCrLf &
        "19.7GHz - 22.7GHz" & vbCrLf &
        vbCrLf &
        "-40C to +95C Operating Temperature" & vbCrLf &
        vbCrLf &
        "Dual Supply Operation" & vbCrLf &
        "VDD = 2.4 to 2.6 V" & vbCrLf &
        "VDD PA = 2.4 to 2.6V and" & vbCrLf &
        "                  3.0 to 3.3V" & vbCrLf &
        vbCrLf &
        "SPI (Serial Peripheral Interface)" & vbCrLf &
        "4-bit Address" & vbCrLf &
        "65MHz Maximum Clock Rate" & vbCrLf &
        "1.8V Digital Logic" & vbCrLf &
        vbCrLf &
        "Integrated Temperature Sensor" & vbCrLf &
        "Integrated RF Power Sensors" & vbCrLf &
        "Programmable Beam-state Memory" & vbCrLf &
        "Fast Beam Steering"

    Public Overrides ReadOnly Property RegPropertyNames As List(Of String)
        Get
            ' Returns the same List instance on every call, not a copy, so a caller that adds or
            ' removes names changes what every later caller of this object sees.
            Return _RegPropertyNames
        End Get
    End Property

    Public Property RSV_ENV_7_0 As UInt16
        Get
            ' Read_ENV refreshes all seven cached ENV fields, not only this one, so reading this
            ' property also updates the cached TXV enable bits as a side effect. With the
            ' interface closed, the cached value is returned as is.
            If (IoInterface.IsOpen) Then Read_ENV()

            Return pvt_RSV_ENV_7_0
        End Get
        Set(ByVal value As UInt16)
            ' Write_ENV repacks the other six fields from the cache, so READ_MODIFY_WRITE first
            ' pulls the current register into the cache; those fields then carry the device's
            ' values rather than whatever was cached. This read depends only on READ_MODIFY_WRITE,
            ' not on IoInterface.IsOpen.
            If (READ_MODIFY_WRITE) Then Read_ENV()

            pvt_RSV_ENV_7_0 = value

            ' The whole packed register is sent, not just bits 7..0. With the interface closed,
            ' only the cache changes, and the value reaches the part on the next ProgramDevice or
            ' open-interface write of this register.
            If (IoInterface.IsOpen) Then Write_ENV()

            ' Raised after the write step whether or not anything was sent, so listeners refresh
            ' even when only the cache changed.
            NotifyPropertyChanged("RSV_ENV_7_0")
        End Set
    End Property

    Public Property RSV_ENH_7_0 As UInt16
        Get
            ' Calls Read_ENH, which refreshes all seven ENH fields, including the cached TXH
            ' enable bits, before the low byte is returned.
            If (IoInterface.IsOpen) Then Read_ENH()

            Return pvt_RSV_ENH_7_0
        End Get
        Set(ByVal value As UInt16)
            ' The pre-read keeps the TXH enable bits and bits 15..13 in step with the device,
            ' because Write_ENH packs them from the cache. As with ENV, it is gated only on
            ' READ_MODIFY_WRITE.
            If (READ_MODIFY_WRITE) Then Read_ENH()

            pvt_RSV_ENH_7_0 = value

            ' Sends the full ENH word built from the cache; when the interface is closed, nothing
            ' is sent and only the cache holds the new value.
            If (IoInterface.IsOpen) Then Write_ENH()

            NotifyPropertyChanged("RSV_ENH_7_0")
        End Set
    End Property

#End Region

#Region "Common Devices Function"

#Region "Read Write Functions"

#Region "Reg_ENV"
    ''' <summary>
    ''' Write SPI Register to part
    ''' </summary>
    Public Overrides Function Write_ENV() As List(Of KeyValuePair(Of String, UInt16))

        ' Log of what gets written, returned to the caller. It starts with a REGISTER entry
        ' holding the address, followed by each field under its own name with its unmasked cached
        ' value, listed in a different order from the bit positions. A new list is built on every
        ' call, which lets ProgramDevice append other registers to it.
        Dim regs As List(Of KeyValuePair(Of String, UInt16)) = New List(Of KeyValuePair(Of String, UInt16))
        Dim PI As Reflection.PropertyInfo
        Dim FI As Reflection.FieldInfo
        Dim regAddr As Byte
        Dim registerWord As UInt32

        ' The address is read from the REG_ENV_ADDR property found by name on meType. Public,
        ' NonPublic and IgnoreCase let a member of any accessibility and letter case match. If no
        ' such property exists, GetProperty returns Nothing and PI.GetValue throws before anything
        ' is written.
        PI = meType.GetProperty("REG_ENV_ADDR", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        ' The property value is converted to Byte on assignment, so a value outside 0 to 255
        ' raises an OverflowException here, again before any write.
        regAddr = PI.GetValue(Me)
        regs.Add(New KeyValuePair(Of String, UInt16)("REGISTER", regAddr))

        ' Each field is fetched from the cache by its pvt_ name. Bits 15..13 come from
        ' pvt_RSV_ENV_15_13, which setDeviceDefaultsF6506 resets to 0 and Read_ENV refreshes from
        ' the device.
        FI = meType.GetField("pvt_RSV_ENV_15_13", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim RSV_ENV_15_13 As UInt16 = FI.GetValue(Me)
        regs.Add(New KeyValuePair(Of String, UInt16)("RSV_ENV_15_13", RSV_ENV_15_13))

        FI = meType.GetField("pvt_RSV_ENV_7_0", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim RSV_ENV_7_0 As UInt16 = FI.GetValue(Me)
        regs.Add(New KeyValuePair(Of String, UInt16)("RSV_ENV_7_0", RSV_ENV_7_0))

        FI = meType.GetField("pvt_TXV_DA_EN", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim TXV_DA_EN As UInt16 = FI.GetValue(Me)
        regs.Add(New KeyValuePair(Of String, UInt16)("TXV_DA_EN", TXV_DA_EN))

        FI = meType.GetField("pvt_TXV_PA_EN", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim TXV_PA_EN As UInt16 = FI.GetValue(Me)
        regs.Add(New KeyValuePair(Of String, UInt16)("TXV_PA_EN", TXV_PA_EN))

        FI = meType.GetField("pvt_TXV_PS_EN", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim TXV_PS_EN As UInt16 = FI.GetValue(Me)
        regs.Add(New KeyValuePair(Of String, UInt16)("TXV_PS_EN", TXV_PS_EN))

        FI = meType.GetField("pvt_TXV_VGA1_EN", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim TXV_VGA1_EN As UInt16 = FI.GetValue(Me)
        regs.Add(New KeyValuePair(Of String, UInt16)("TXV_VGA1_EN", TXV_VGA1_EN))

        FI = meType.GetField("pvt_TXV_VGA2_EN", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim TXV_VGA2_EN As UInt16 = FI.GetValue(Me)
        regs.Add(New KeyValuePair(Of String, UInt16)("TXV_VGA2_EN", TXV_VGA2_EN))

        ' Each field is masked to its width before shifting, so the fields occupy disjoint bits
        ' (15..13, 12, 11, 10, 9, 8 and 7..0), and + gives the same result as Or. With the
        ' defaults (both reserved parts 0, all five enables 1), the word is 256 + 512 + 1024 +
        ' 2048 + 4096 = 7936, or 0x1F00. An enable cached as 2 contributes nothing, because only
        ' its bit 0 survives And &H1.
        registerWord = ((CUInt(RSV_ENV_15_13) And &H7UI) << 13) +
                     ((CUInt(RSV_ENV_7_0) And &HFFUI) << 0) +
                     ((CUInt(TXV_DA_EN) And &H1UI) << 11) +
                     ((CUInt(TXV_PA_EN) And &H1UI) << 12) +
                     ((CUInt(TXV_PS_EN) And &H1UI) << 10) +
                     ((CUInt(TXV_VGA1_EN) And &H1UI) << 8) +
                     ((CUInt(TXV_VGA2_EN) And &H1UI) << 9)

        ' The hardware write happens only after every lookup has succeeded, so a bad name leaves
        ' the register untouched. Write_ENV does not check IoInterface.IsOpen itself; the property
        ' setters check it before calling, while ProgramDevice calls it unconditionally.
        ' pvt_REGISTER_LOAD_IMMEDIATE and 255 are handed to the inherited WriteRegister unchanged.
        WriteRegister(regAddr, registerWord, pvt_REGISTER_LOAD_IMMEDIATE, 255)

        Return regs

    End Function

    ''' <summary>
    ''' Refreshes the cached ENV fields from the part. It resolves the address and read-compare mask
    ''' by reflection, resolves the seven backing fields, reads the register once, masks the result
    ''' and splits it into fields. It is called by the RSV_ENV_7_0 getter when the interface is open
    ''' and by its setter under READ_MODIFY_WRITE.
    ''' </summary>
    Public Overrides Sub Read_ENV()
        Dim PI As Reflection.PropertyInfo
        Dim FI As Reflection.FieldInfo

        Dim reg_ENV_Addr As Byte
        Dim reg_ENV_ReadCompMask As UInt32

        Dim value As UInt32

        'REG_ENV_ADDR
        PI = meType.GetProperty("REG_ENV_ADDR", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        reg_ENV_Addr = PI.GetValue(Me)

        'REG_ENV_READ_COMP_MASK
        PI = meType.GetProperty("REG_ENV_READ_COMP_MASK", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        ' The mask is ANDed with the raw read, so any bit it clears reads back as 0 in whichever
        ' field covers that bit, whatever the part returned.
        reg_ENV_ReadCompMask = PI.GetValue(Me)

        ' Only FieldInfo handles are kept at this stage. GetField returns Nothing for an unknown
        ' name without throwing; the failure appears at SetValue after the register has already
        ' been read. By then, the fields assigned before the bad one have already been updated.
        FI = meType.GetField("pvt_RSV_ENV_15_13", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim RSV_ENV_15_13 = FI
        FI = meType.GetField("pvt_RSV_ENV_7_0", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim RSV_ENV_7_0 = FI
        FI = meType.GetField("pvt_TXV_DA_EN", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim TXV_DA_EN = FI
        FI = meType.GetField("pvt_TXV_PA_EN", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim TXV_PA_EN = FI
        FI = meType.GetField("pvt_TXV_PS_EN", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim TXV_PS_EN = FI
        FI = meType.GetField("pvt_TXV_VGA1_EN", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim TXV_VGA1_EN = FI
        FI = meType.GetField("pvt_TXV_VGA2_EN", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim TXV_VGA2_EN = FI

        ' A single read feeds all seven fields, so after a successful call they come from one
        ' snapshot of the register rather than from separate reads.
        value = ReadRegister(reg_ENV_Addr, 255) And reg_ENV_ReadCompMask

        ' Each field is isolated with its mask shifted into place and then shifted back down. For
        ' a masked value of 0x1F05, bits 15..13 give 0, bits 7..0 give 5, and bits 8 to 12 each
        ' give 1, so all five TXV enables read as 1. CUShort cannot overflow, because the widest
        ' field is eight bits.
        RSV_ENV_15_13.SetValue(Me, CUShort((value And (&H7UI << 13)) >> 13))
        RSV_ENV_7_0.SetValue(Me, CUShort((value And (&HFFUI << 0)) >> 0))
        TXV_DA_EN.SetValue(Me, CUShort((value And (&H1UI << 11)) >> 11))
        TXV_PA_EN.SetValue(Me, CUShort((value And (&H1UI << 12)) >> 12))
        TXV_PS_EN.SetValue(Me, CUShort((value And (&H1UI << 10)) >> 10))
        TXV_VGA1_EN.SetValue(Me, CUShort((value And (&H1UI << 8)) >> 8))
        TXV_VGA2_EN.SetValue(Me, CUShort((value And (&H1UI << 9)) >> 9))


    End Sub
#End Region

#Region "Reg_ENH"
    ''' <summary>
    ''' Write SPI Register to part
    ''' </summary>
    Public Overrides Function Write_ENH() As List(Of KeyValuePair(Of String, UInt16))

        ' Same log layout as in Write_ENV: the REGISTER entry and address first, then the two
        ' reserved parts and the five TXH enables with their unmasked cached values.
        Dim regs As List(Of KeyValuePair(Of String, UInt16)) = New List(Of KeyValuePair(Of String, UInt16))
        Dim PI As Reflection.PropertyInfo
        Dim FI As Reflection.FieldInfo
        Dim regAddr As Byte
        Dim registerWord As UInt32

        ' The address comes from REG_ENH_ADDR by reflection. A missing property, or a value that
        ' does not fit in a Byte, throws here before anything is sent.
        PI = meType.GetProperty("REG_ENH_ADDR", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        regAddr = PI.GetValue(Me)
        regs.Add(New KeyValuePair(Of String, UInt16)("REGISTER", regAddr))

        FI = meType.GetField("pvt_RSV_ENH_15_13", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim RSV_ENH_15_13 As UInt16 = FI.GetValue(Me)
        regs.Add(New KeyValuePair(Of String, UInt16)("RSV_ENH_15_13", RSV_ENH_15_13))

        FI = meType.GetField("pvt_RSV_ENH_7_0", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim RSV_ENH_7_0 As UInt16 = FI.GetValue(Me)
        regs.Add(New KeyValuePair(Of String, UInt16)("RSV_ENH_7_0", RSV_ENH_7_0))

        FI = meType.GetField("pvt_TXH_DA_EN", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim TXH_DA_EN As UInt16 = FI.GetValue(Me)
        regs.Add(New KeyValuePair(Of String, UInt16)("TXH_DA_EN", TXH_DA_EN))

        FI = meType.GetField("pvt_TXH_PA_EN", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim TXH_PA_EN As UInt16 = FI.GetValue(Me)
        regs.Add(New KeyValuePair(Of String, UInt16)("TXH_PA_EN", TXH_PA_EN))

        FI = meType.GetField("pvt_TXH_PS_EN", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim TXH_PS_EN As UInt16 = FI.GetValue(Me)
        regs.Add(New KeyValuePair(Of String, UInt16)("TXH_PS_EN", TXH_PS_EN))

        FI = meType.GetField("pvt_TXH_VGA1_EN", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim TXH_VGA1_EN As UInt16 = FI.GetValue(Me)
        regs.Add(New KeyValuePair(Of String, UInt16)("TXH_VGA1_EN", TXH_VGA1_EN))

        FI = meType.GetField("pvt_TXH_VGA2_EN", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim TXH_VGA2_EN As UInt16 = FI.GetValue(Me)
        regs.Add(New KeyValuePair(Of String, UInt16)("TXH_VGA2_EN", TXH_VGA2_EN))

        ' The bit layout matches ENV, with the TXH enables in place of the TXV ones. With every
        ' enable at 1 and the reserved parts at 0, the word is 0x1F00 (7936). A reserved-high
        ' value of 9 keeps only 9 And 7 = 1 and lands as 0x2000.
        registerWord = ((CUInt(RSV_ENH_15_13) And &H7UI) << 13) +
                     ((CUInt(RSV_ENH_7_0) And &HFFUI) << 0) +
                     ((CUInt(TXH_DA_EN) And &H1UI) << 11) +
                     ((CUInt(TXH_PA_EN) And &H1UI) << 12) +
                     ((CUInt(TXH_PS_EN) And &H1UI) << 10) +
                     ((CUInt(TXH_VGA1_EN) And &H1UI) << 8) +
                     ((CUInt(TXH_VGA2_EN) And &H1UI) << 9)

        ' This is the only hardware access in the method. It runs after every field lookup has
        ' succeeded and, like Write_ENV, regardless of whether the interface is open.
        WriteRegister(regAddr, registerWord, pvt_REGISTER_LOAD_IMMEDIATE, 255)

        Return regs

    End Function

    ''' <summary>
    ''' Counterpart of Read_ENV for the ENH register. It reads once, applies REG_ENH_READ_COMP_MASK
    ''' and spreads the result over the two reserved parts and the five TXH enables.
    ''' </summary>
    Public Overrides Sub Read_ENH()
        Dim PI As Reflection.PropertyInfo
        Dim FI As Reflection.FieldInfo

        Dim reg_ENH_Addr As Byte
        Dim reg_ENH_ReadCompMask As UInt32

        Dim value As UInt32

        'REG_ENH_ADDR
        PI = meType.GetProperty("REG_ENH_ADDR", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        reg_ENH_Addr = PI.GetValue(Me)

        'REG_ENH_READ_COMP_MASK
        PI = meType.GetProperty("REG_ENH_READ_COMP_MASK", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        ' Bits that REG_ENH_READ_COMP_MASK clears arrive as 0 in the cache, regardless of what the
        ' part reports for them.
        reg_ENH_ReadCompMask = PI.GetValue(Me)

        ' As in Read_ENV, an unknown field name yields Nothing here and only throws at its
        ' SetValue, after the read and after the earlier fields have been updated.
        FI = meType.GetField("pvt_RSV_ENH_15_13", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim RSV_ENH_15_13 = FI
        FI = meType.GetField("pvt_RSV_ENH_7_0", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim RSV_ENH_7_0 = FI
        FI = meType.GetField("pvt_TXH_DA_EN", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim TXH_DA_EN = FI
        FI = meType.GetField("pvt_TXH_PA_EN", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim TXH_PA_EN = FI
        FI = meType.GetField("pvt_TXH_PS_EN", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim TXH_PS_EN = FI
        FI = meType.GetField("pvt_TXH_VGA1_EN", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim TXH_VGA1_EN = FI
        FI = meType.GetField("pvt_TXH_VGA2_EN", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim TXH_VGA2_EN = FI

        value = ReadRegister(reg_ENH_Addr, 255) And reg_ENH_ReadCompMask

        ' For a masked value of 0x1A80, bits 15..13 give 0. Bits 7..0 give 0x80 (128). Bits 12, 11
        ' and 9 give 1 for TXH_PA_EN, TXH_DA_EN and TXH_VGA2_EN, while bits 10 and 8 give 0 for
        ' TXH_PS_EN and TXH_VGA1_EN.
        RSV_ENH_15_13.SetValue(Me, CUShort((value And (&H7UI << 13)) >> 13))
        RSV_ENH_7_0.SetValue(Me, CUShort((value And (&HFFUI << 0)) >> 0))
        TXH_DA_EN.SetValue(Me, CUShort((value And (&H1UI << 11)) >> 11))
        TXH_PA_EN.SetValue(Me, CUShort((value And (&H1UI << 12)) >> 12))
        TXH_PS_EN.SetValue(Me, CUShort((value And (&H1UI << 10)) >> 10))
        TXH_VGA1_EN.SetValue(Me, CUShort((value And (&H1UI << 8)) >> 8))
        TXH_VGA2_EN.SetValue(Me, CUShort((value And (&H1UI << 9)) >> 9))

    End Sub
#End Region

#End Region

#Region "F6506 Non-Available Rx Functions"
    Public Overrides ReadOnly Property RX_VGA_LUT_SIZE As Integer
        Get
            ' Every throwing receive-side member uses the single exception object created with the
            ' instance. Because that same object is thrown again each time, the stack trace it
            ' records is replaced on every throw, and catch blocks cannot tell calls apart by
            ' instance.
            Throw UNSUPPORTED_RX_FUNCTION_EXCEPTION
        End Get
    End Property

    Public Overrides Property RX_VGA_LUT As Dictionary(Of Integer, UInteger)
        Get
            ' Both accessors throw, so this look-up table can be neither read nor assigned. Code
            ' that walks the base class's members generically has to expect this exception.
            Throw UNSUPPORTED_RX_FUNCTION_EXCEPTION
        End Get
        Set(value As Dictionary(Of Integer, UInteger))
            Throw UNSUPPORTED_RX_FUNCTION_EXCEPTION
        End Set
    End Property

    Public Overrides Property RX_VGA_LUT_ENABLED As Boolean
        Get
            ' Unlike the other receive-side members, this flag keeps working. It only stores and
            ' returns pvt_RX_VGA_LUT_ENABLED and never reads or writes the part.
            Return pvt_RX_VGA_LUT_ENABLED
        End Get
        Set(value As Boolean)
            pvt_RX_VGA_LUT_ENABLED = value
        End Set
    End Property

#End Region


    '*****************************************************************
    ' Device Controls
    '*****************************************************************

#Region "Device Control"

#Region "Functions To Get Device Info and Set Device"

    ''' <summary>
    ''' Retrieves the Device Information for the specified Device
    ''' </summary>
    Public Overrides Function GetDeviceInfo(dev As F5xx8_DLL.DEVICE) As String
        ' Only DEVICE.F6506_2P5 is accepted. Any other enum value throws a plain Exception instead
        ' of returning text, so callers probing several devices must catch it.
        If (dev = DEVICE.F6506_2P5) Then
            Return F6506_DEVICE_INFO
        Else
            Throw New Exception("F6506.vb Unknown type of device.")
        End If
    End Function

    ''' <summary>
    ''' Retrieves the Device Information for the specified Device
    ''' </summary>
    Public Overrides Function GetDeviceInfo(deviceStr As String) As String
        ' The input is compared with the name that ToString produces for the enum member. No
        ' parsing or trimming is done, so surrounding spaces or any other spelling make the call
        ' throw.
        If (deviceStr = F5xx8_DLL.DEVICE.F6506_2P5.ToString()) Then
            Return F6506_DEVICE_INFO
        Else
            Throw New Exception("F6506.vb Unknown type of device.")
        End If
    End Function

    ''' <summary>
    ''' Sets the device defaults
    ''' </summary>
    Public Overrides Sub SetDevice(dev As F5xx8_DLL.DEVICE)
        If (dev = DEVICE.F6506_2P5) Then
            ' Only the cache is changed: no register is written here, so the part keeps its
            ' current settings until ProgramDevice or a property setter sends them. pvt_device is
            ' recorded after the defaults are loaded.
            setDeviceDefaultsF6506()
            pvt_device = DEVICE.F6506_2P5
        Else
            Throw New Exception("F6506.vb Unknown type of device.")
        End If
    End Sub

    ''' <summary>
    ''' Sets the device defaults
    ''' </summary>
    Public Overrides Sub SetDevice(deviceStr As String)
        If (deviceStr = DEVICE.F6506_2P5.ToString()) Then
            ' The string overload follows the same path as the enum overload. The text must equal
            ' the enum member's ToString output, or the call throws and neither the cache nor
            ' pvt_device changes.
            setDeviceDefaultsF6506()
            pvt_device = DEVICE.F6506_2P5
        Else
            Throw New Exception("F6506.vb Unknown type of device.")
        End If
    End Sub

#End Region

#Region "SetDeviceDefaults"
    ''' <summary>
    ''' Sets all the default settings for the device
    ''' </summary>
    Public Overrides Sub SetDeviceDefaults()
        ' Relies on pvt_device already holding DEVICE.F6506_2P5, as SetDevice leaves it. Otherwise
        ' it throws, and ProgramDeviceDefaults fails with it before any register is written.
        If (pvt_device = DEVICE.F6506_2P5) Then
            setDeviceDefaultsF6506()
        Else
            Throw New Exception("F6506.vb Unknown type of device.")
        End If
    End Sub

    ''' <summary>
    ''' Sets all the default settings for the device
    ''' </summary>
    Private Sub setDeviceDefaultsF6506()
        ' Assigns the cache only and touches no hardware. The assignments are independent field
        ' stores ordered as plain text, so the ADC_DONE, ADC_VALUE, DATA_OTP and RSV groups,
        ' mostly 0, can be reordered freely. The values take effect on the part only when a Write_
        ' method, for example through ProgramDevice, packs them.
        pvt_ADC_AVG = 4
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
        pvt_HLUT_PTR = 1023
        pvt_HLUT_TRN = 0
        pvt_HTX1_PDET_EN = 0
        pvt_HTX2_PDET_EN = 0
        pvt_HTX3_PDET_EN = 0
        pvt_HTX4_PDET_EN = 0
        pvt_H_EN = 0
        pvt_H_TRN = 1
        pvt_IDC_TEST = 0
        pvt_ID_CLASS = 0
        pvt_ID_FREQ = 0
        pvt_IO_TEST = 0
        ' The one Boolean in the set; every other default here is a number.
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
        pvt_PDETH_AMPEN = 0
        pvt_PDETH_ATEST = 2
        pvt_PDETH_RANGE = 0
        pvt_PDETV_AMPEN = 0
        pvt_PDETV_ATEST = 2
        pvt_PDETV_RANGE = 0
        pvt_PDREF_H1 = 0
        pvt_PDREF_H2 = 0
        pvt_PDREF_H3 = 0
        pvt_PDREF_H4 = 0
        pvt_PDREF_V1 = 0
        pvt_PDREF_V2 = 0
        pvt_PDREF_V3 = 0
        pvt_PDREF_V4 = 0
        pvt_PD_BIAS_BUF_CTRL = 4
        pvt_PD_BIAS_BUF_PROF = 0
        pvt_PD_BIAS_CTRL = 4
        pvt_PD_BIAS_EN = 1
        pvt_PD_BIAS_PROF = 0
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
        pvt_RSV_ENH_7_0 = 0
        pvt_RSV_ENV_15_13 = 0
        pvt_RSV_ENV_7_0 = 0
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
        ' Receive-side fields are initialised too, although the receive properties of this class
        ' throw. Only RXV_GAIN_CORR, RXV_PHASE_CORR and RXV_PS_CORR among them can still be read
        ' back.
        pvt_RXH_CH_BIAS_1 = 3
        pvt_RXH_CH_BIAS_2 = 3
        pvt_RXH_CH_BIAS_3 = 3
        pvt_RXH_CH_BIAS_4 = 3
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
        pvt_RXH_LNA1_PT = 0
        pvt_RXH_LNA2_BIAS = 3
        pvt_RXH_LNA2_EN = 1
        pvt_RXH_LNA2_PT = 0
        pvt_RXH_PHASE_CORR = 0
        pvt_RXH_PHASE_CTRL_1 = 0
        pvt_RXH_PHASE_CTRL_2 = 0
        pvt_RXH_PHASE_CTRL_3 = 0
        pvt_RXH_PHASE_CTRL_4 = 0
        pvt_RXH_PS_BIAS = 4
        pvt_RXH_PS_CORR = 0
        pvt_RXH_PS_EN = 1
        pvt_RXH_PS_PT = 0
        pvt_RXH_VGA_BIAS = 4
        pvt_RXH_VGA_EN = 1
        pvt_RXH_VGA_PT = 0
        pvt_RXV_CH_BIAS_1 = 3
        pvt_RXV_CH_BIAS_2 = 3
        pvt_RXV_CH_BIAS_3 = 3
        pvt_RXV_CH_BIAS_4 = 3
        ' RXV_GAIN_CORR starts at 3 and RXV_PHASE_CORR at 0. Their getters return these cached
        ' values while their setters refuse changes.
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
        pvt_RXV_LNA1_PT = 0
        pvt_RXV_LNA2_BIAS = 3
        pvt_RXV_LNA2_EN = 1
        pvt_RXV_LNA2_PT = 0
        pvt_RXV_PHASE_CORR = 0
        pvt_RXV_PHASE_CTRL_1 = 0
        pvt_RXV_PHASE_CTRL_2 = 0
        pvt_RXV_PHASE_CTRL_3 = 0
        pvt_RXV_PHASE_CTRL_4 = 0
        pvt_RXV_PS_BIAS = 4
        pvt_RXV_PS_CORR = 0
        pvt_RXV_PS_EN = 1
        pvt_RXV_PS_PT = 0
        pvt_RXV_VGA_BIAS = 4
        pvt_RXV_VGA_EN = 1
        pvt_RXV_VGA_PT = 0
        pvt_SA_IDX = 0
        pvt_SCAN_MODE = 0
        pvt_SCTAT_CTRL = 8
        pvt_SCTAT_EN = 1
        pvt_SCTAT_TRIM = 2
        pvt_SHIFTREG_ADDR_EN = 0
        pvt_SHIFTREG_ADDR_PROG = 0
        pvt_SRAM_CRC = 0
        pvt_SRAM_DONE = 0
        pvt_SRAM_ERR = 0
        pvt_SRAM_INIT = 0
        pvt_SRAM_SEL = 0
        pvt_STROBE_PROG = 0
        pvt_SW_BIAS_H = 3
        pvt_SW_BIAS_V = 3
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
        pvt_TXH_DA_BIAS = 5
        pvt_TXH_DA_CASCBIAS = 6
        ' With TXH_DA_EN, TXH_PA_EN, TXH_PS_EN, TXH_VGA1_EN and TXH_VGA2_EN all at 1 and the
        ' reserved ENH parts at 0, the first Write_ENH after these defaults sends 0x1F00.
        pvt_TXH_DA_EN = 1
        pvt_TXH_DA_INPUTCTUNE = 0
        pvt_TXH_DA_INPUTRTUNE = 0
        pvt_TXH_DA_INTERCTUNE = 2
        pvt_TXH_DA_PT = 1
        pvt_TXH_GAIN_CORR = 3
        pvt_TXH_GAIN_CTRL_1 = 255
        pvt_TXH_GAIN_CTRL_2 = 255
        pvt_TXH_GAIN_CTRL_3 = 255
        pvt_TXH_GAIN_CTRL_4 = 255
        pvt_TXH_GAIN_MODE_1 = 1
        pvt_TXH_GAIN_MODE_2 = 1
        pvt_TXH_GAIN_MODE_3 = 1
        pvt_TXH_GAIN_MODE_4 = 1
        pvt_TXH_PA_BG = 1
        pvt_TXH_PA_BIAS = 5
        pvt_TXH_PA_BIASR = 0
        pvt_TXH_PA_CASCBIAS = 6
        pvt_TXH_PA_CASCCAP = 0
        pvt_TXH_PA_EN = 1
        pvt_TXH_PA_FB = 0
        pvt_TXH_PHASE_CORR = 0
        pvt_TXH_PHASE_CTRL_1 = 0
        pvt_TXH_PHASE_CTRL_2 = 0
        pvt_TXH_PHASE_CTRL_3 = 0
        pvt_TXH_PHASE_CTRL_4 = 0
        pvt_TXH_PS_BIAS = 4
        pvt_TXH_PS_CORR = 0
        pvt_TXH_PS_EN = 1
        pvt_TXH_PS_PT = 0
        pvt_TXH_VGA1_BIAS = 4
        pvt_TXH_VGA1_EN = 1
        pvt_TXH_VGA1_PT = 0
        pvt_TXH_VGA2_BIAS = 4
        pvt_TXH_VGA2_EN = 1
        pvt_TXH_VGA2_PT = 0
        pvt_TXH_VGA_LUT_VALUE_1 = 63
        pvt_TXH_VGA_LUT_VALUE_2 = 63
        pvt_TXH_VGA_LUT_VALUE_3 = 63
        pvt_TXH_VGA_LUT_VALUE_4 = 63
        pvt_TXV_CH_BIAS_1 = 4
        pvt_TXV_CH_BIAS_2 = 4
        pvt_TXV_CH_BIAS_3 = 4
        pvt_TXV_CH_BIAS_4 = 4
        pvt_TXV_DA_BIAS = 5
        pvt_TXV_DA_CASCBIAS = 6
        ' The five TXV enables likewise default to 1, so Write_ENV sends 0x1F00 after a reset of
        ' the cache.
        pvt_TXV_DA_EN = 1
        pvt_TXV_DA_INPUTCTUNE = 0
        pvt_TXV_DA_INPUTRTUNE = 0
        pvt_TXV_DA_INTERCTUNE = 2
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
        pvt_TXV_PA_BIAS = 5
        pvt_TXV_PA_BIASR = 0
        pvt_TXV_PA_CASCBIAS = 6
        pvt_TXV_PA_CASCCAP = 0
        pvt_TXV_PA_EN = 1
        pvt_TXV_PA_FB = 0
        pvt_TXV_PHASE_CORR = 0
        pvt_TXV_PHASE_CTRL_1 = 0
        pvt_TXV_PHASE_CTRL_2 = 0
        pvt_TXV_PHASE_CTRL_3 = 0
        pvt_TXV_PHASE_CTRL_4 = 0
        pvt_TXV_PS_BIAS = 4
        pvt_TXV_PS_CORR = 0
        pvt_TXV_PS_EN = 1
        pvt_TXV_PS_PT = 0
        pvt_TXV_VGA1_BIAS = 4
        pvt_TXV_VGA1_EN = 1
        pvt_TXV_VGA1_PT = 0
        pvt_TXV_VGA2_BIAS = 4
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
        pvt_VARIANTS = 0
        pvt_VBG_SEL = 0
        pvt_VLUT_PTR = 1023
        pvt_VLUT_TRN = 0
        pvt_VTX1_PDET_EN = 0
        pvt_VTX2_PDET_EN = 0
        pvt_VTX3_PDET_EN = 0
        pvt_VTX4_PDET_EN = 0
        pvt_V_EN = 0
        pvt_V_TRN = 1
    End Sub

#End Region 'SetDeviceDefaults

#End Region

#End Region 'Device Control


    '*****************************************************************
    ' Device Setup
    '*****************************************************************

#Region "Device Setup/Configuration"

#Region "Define Device Structure"

    ''' <summary>
    ''' Defines the DEVICES structures that detail what dies, masks, and metals are avaiable
    ''' Sets the array of available devices in the system
    ''' </summary>
    Protected Overrides Sub DefineDeviceStructures()
        ' ReDim with an upper bound of 0 leaves exactly one element, so the array describes a
        ' single device entry.
        ReDim DEVICES(0)
        ' BASE_REV is the only non-zero identifier. DEVICE_TYPE ties the entry to the same DEVICE
        ' value that SetDevice and GetDeviceInfo accept.
        DEVICES(0) = New DeviceOptions() With {
        .ID_CLASS = &H0,
        .ID_FREQ = &H0,
        .METAL_REV = &H0,
        .BASE_REV = &H3,
        .VARIANTS = &H0,
        .DEVICE_TYPE = DEVICE.F6506_2P5}
    End Sub

#End Region

#End Region 'Device Setup


    '*****************************************************************
    ' Program Device
    '*****************************************************************
#Region "ProgramDevice"

#Region "ProgramDevice"

    Public Overrides Function ProgramDeviceDefaults() As List(Of KeyValuePair(Of String, UShort))
        ' Resets the cache before sending it, so anything changed earlier through properties or
        ' fields is overwritten. If pvt_device is not F6506_2P5, this call throws and nothing is
        ' written.
        SetDeviceDefaults()

        Return ProgramDevice()
    End Function
    ''' <summary>
    ''' Sends the cached registers in a fixed sequence and returns the concatenated logs. Each
    ''' Write_ call does its own hardware write as it runs, so an exception part-way leaves earlier
    ''' registers written and later ones unchanged. The returned list keeps the write order.
    ''' </summary>
    Public Overrides Function ProgramDevice() As List(Of KeyValuePair(Of String, UShort))

        ' Later registers are appended to the list returned by Write_ADC_CLK_CTRL.
        Dim regs As List(Of KeyValuePair(Of String, UInt16)) = Write_ADC_CLK_CTRL()                 'REG_ADC_CLK_CTRL
        ' AddRange appends each register's log to the list that the first writer returned. This
        ' relies on every Write_ call handing back a fresh list, as Write_ENV and Write_ENH do.
        regs.AddRange(Write_ADC_CTRL())             'REG_ADC_CTRL
        regs.AddRange(Write_ADC_SEL1())             'REG_ADC_SEL1
        regs.AddRange(Write_ADC_SEL2())             'REG_ADC_SEL2
        regs.AddRange(Write_BIST())                 'REG_BIST
        regs.AddRange(Write_CTRL_CFG())             'REG_CTRL_CFG
        ' ENH goes out before ENV, so the TXH enables reach the part ahead of the TXV enables.
        ' Swapping these two lines changes that order.
        regs.AddRange(Write_ENH())                  'REG_ENH
        regs.AddRange(Write_ENV())                  'REG_ENV
        regs.AddRange(Write_MBIAS())                'REG_MBIAS
        regs.AddRange(Write_OTP_CTRL())             'REG_OTP_CTRL
        regs.AddRange(Write_PCM_CTRL())             'REG_PCM_CTRL
        regs.AddRange(Write_PDETH())                'REG_PDETH
        regs.AddRange(Write_PDETV())                'REG_PDETV
        regs.AddRange(Write_SENS_CTRL())            'REG_SENS_CTRL
        regs.AddRange(Write_SENS_EN())              'REG_SENS_EN
        regs.AddRange(Write_SPARE1())               'REG_SPARE1
        regs.AddRange(Write_SPARE2())               'REG_SPARE2
        ' Per-channel registers are written by passing channel numbers 1 to 4 to one method,
        ' giving one log block per channel in ascending order.
        regs.AddRange(Write_TXH_BIAS(1))            'REG_TXH_BIAS_1
        regs.AddRange(Write_TXH_BIAS(2))            'REG_TXH_BIAS_2
        regs.AddRange(Write_TXH_BIAS(3))            'REG_TXH_BIAS_3
        regs.AddRange(Write_TXH_BIAS(4))            'REG_TXH_BIAS_4
        regs.AddRange(Write_TXH_DRV())              'REG_TXH_DRV
        regs.AddRange(Write_TXH_PA())               'REG_TXH_PA
        regs.AddRange(Write_TXH_PS_VGA())           'REG_TXH_PS_VGA
        regs.AddRange(Write_TXH_SET(1))             'REG_TXH_SET_1
        regs.AddRange(Write_TXH_SET(2))             'REG_TXH_SET_2
        regs.AddRange(Write_TXH_SET(3))             'REG_TXH_SET_3
        regs.AddRange(Write_TXH_SET(4))             'REG_TXH_SET_4
        regs.AddRange(Write_TXV_BIAS(1))            'REG_TXV_BIAS_1
        regs.AddRange(Write_TXV_BIAS(2))            'REG_TXV_BIAS_2
        regs.AddRange(Write_TXV_BIAS(3))            'REG_TXV_BIAS_3
        regs.AddRange(Write_TXV_BIAS(4))            'REG_TXV_BIAS_4
        regs.AddRange(Write_TXV_DRV())              'REG_TXV_DRV
        regs.AddRange(Write_TXV_PA())               'REG_TXV_PA
        regs.AddRange(Write_TXV_PS_VGA())           'REG_TXV_PS_VGA
        regs.AddRange(Write_TXV_SET(1))             'REG_TXV_SET_1
        regs.AddRange(Write_TXV_SET(2))             'REG_TXV_SET_2
        regs.AddRange(Write_TXV_SET(3))             'REG_TXV_SET_3
        regs.AddRange(Write_TXV_SET(4))             'REG_TXV_SET_4
        ' VLUT and HLUT are the last two registers sent, after every bias, drive, PA, VGA and SET
        ' register of both paths.
        regs.AddRange(Write_VLUT())                 'REG_VLUT
        regs.AddRange(Write_HLUT())                 'REG_HLUT

        ' For ENH and ENV, a REGISTER entry opens each block, so a consumer can split the result
        ' at REGISTER keys to recover per-register groups. The names REG_DATA_ADC, REG_DATA_OTP,
        ' REG_DATA_PCM, REG_CHIP_ID and REG_CRC_RESULT from _RegPropertyNames have no Write_ call
        ' in this sequence.
        Return regs

    End Function

#End Region

#End Region 'ProgramDevice

    Public Overrides Property RSV_ENV_7_4 As UInt16
        Get
            ' The base class's RSV_ENV_7_4 is blocked in both directions. On this class, the low
            ' ENV byte is reached as a whole through RSV_ENV_7_0.
            Throw UNSUPPORTED_RX_FUNCTION_EXCEPTION
        End Get
        Set(value As UInt16)
            Throw UNSUPPORTED_RX_FUNCTION_EXCEPTION
        End Set
    End Property

    Public Overrides Property RXV_LNA1_EN As UInt16
        Get
            ' From here on, most receive-side overrides throw on both get and set. Generic code
            ' that enumerates properties, such as a property grid, must tolerate exceptions from
            ' them.
            Throw UNSUPPORTED_RX_FUNCTION_EXCEPTION
        End Get
        Set(value As UInt16)
            Throw UNSUPPORTED_RX_FUNCTION_EXCEPTION
        End Set
    End Property

    Public Overrides Property RXV_LNA2_EN As UInt16
        Get
            Throw UNSUPPORTED_RX_FUNCTION_EXCEPTION
        End Get
        Set(value As UInt16)
            Throw UNSUPPORTED_RX_FUNCTION_EXCEPTION
        End Set
    End Property

    Public Overrides Property RXV_PS_EN As UInt16
        Get
            Throw UNSUPPORTED_RX_FUNCTION_EXCEPTION
        End Get
        Set(value As UInt16)
            Throw UNSUPPORTED_RX_FUNCTION_EXCEPTION
        End Set
    End Property

    Public Overrides Property RXV_VGA_EN As UInt16
        Get
            Throw UNSUPPORTED_RX_FUNCTION_EXCEPTION
        End Get
        Set(value As UInt16)
            Throw UNSUPPORTED_RX_FUNCTION_EXCEPTION
        End Set
    End Property

    Public Overrides Property RSV_RXV_LNA As UInt16
        Get
            ' Reserved receive fields are blocked like the functional ones, so neither the LNA
            ' reserved bits nor the receive enables can be inspected through this class.
            Throw UNSUPPORTED_RX_FUNCTION_EXCEPTION
        End Get
        Set(value As UInt16)
            Throw UNSUPPORTED_RX_FUNCTION_EXCEPTION
        End Set
    End Property

    Public Overrides Property RXV_LNA2_PT As UInt16
        Get
            Throw UNSUPPORTED_RX_FUNCTION_EXCEPTION
        End Get
        Set(value As UInt16)
            Throw UNSUPPORTED_RX_FUNCTION_EXCEPTION
        End Set
    End Property

    Public Overrides Property RXV_LNA2_BIAS As UInt16
        Get
            Throw UNSUPPORTED_RX_FUNCTION_EXCEPTION
        End Get
        Set(value As UInt16)
            Throw UNSUPPORTED_RX_FUNCTION_EXCEPTION
        End Set
    End Property

    Public Overrides Property RXV_LNA1_PT As UInt16
        Get
            Throw UNSUPPORTED_RX_FUNCTION_EXCEPTION
        End Get
        Set(value As UInt16)
            Throw UNSUPPORTED_RX_FUNCTION_EXCEPTION
        End Set
    End Property

    Public Overrides Property RXV_LNA1_BIAS As UInt16
        Get
            Throw UNSUPPORTED_RX_FUNCTION_EXCEPTION
        End Get
        Set(value As UInt16)
            Throw UNSUPPORTED_RX_FUNCTION_EXCEPTION
        End Set
    End Property

    Public Overrides Property RXV_LINMODE As UInt16
        Get
            Throw UNSUPPORTED_RX_FUNCTION_EXCEPTION
        End Get
        Set(value As UInt16)
            Throw UNSUPPORTED_RX_FUNCTION_EXCEPTION
        End Set
    End Property

    Public Overrides Property RXV_LINMODE_EXTPINEN As UInt16
        Get
            Throw UNSUPPORTED_RX_FUNCTION_EXCEPTION
        End Get
        Set(value As UInt16)
            Throw UNSUPPORTED_RX_FUNCTION_EXCEPTION
        End Set
    End Property

    Public Overrides Property RSV_RXV_PS_VGA As UInt16
        Get
            Throw UNSUPPORTED_RX_FUNCTION_EXCEPTION
        End Get
        Set(value As UInt16)
            Throw UNSUPPORTED_RX_FUNCTION_EXCEPTION
        End Set
    End Property

    Public Overrides Property RXV_VGA_PT As UInt16
        Get
            Throw UNSUPPORTED_RX_FUNCTION_EXCEPTION
        End Get
        Set(value As UInt16)
            Throw UNSUPPORTED_RX_FUNCTION_EXCEPTION
        End Set
    End Property

    Public Overrides Property RXV_VGA_BIAS As UInt16
        Get
            Throw UNSUPPORTED_RX_FUNCTION_EXCEPTION
        End Get
        Set(value As UInt16)
            Throw UNSUPPORTED_RX_FUNCTION_EXCEPTION
        End Set
    End Property

    Public Overrides Property RSV_RXV_6_5 As UInt16
        Get
            ' Reserved bits 6..5 of the RXV group follow the same rule and throw in both
            ' directions.
            Throw UNSUPPORTED_RX_FUNCTION_EXCEPTION
        End Get
        Set(value As UInt16)
            Throw UNSUPPORTED_RX_FUNCTION_EXCEPTION
        End Set
    End Property

    Public Overrides Property RXV_GAIN_CORR As UInt16
        Get
            ' Returns the cached pvt_RXV_GAIN_CORR, 3 after setDeviceDefaultsF6506, without
            ' reading the part. The setter throws, so the value can change only through the field
            ' itself.
            Return pvt_RXV_GAIN_CORR
        End Get
        Set(value As UInt16)
            Throw UNSUPPORTED_RX_FUNCTION_EXCEPTION
        End Set
    End Property

    Public Overrides Property RXV_PHASE_CORR As UInt16
        Get
            ' Returns the cached pvt_RXV_PHASE_CORR, 0 after the defaults, without any device
            ' access. Assignment is refused by the setter.
            Return pvt_RXV_PHASE_CORR
        End Get
        Set(value As UInt16)
            Throw UNSUPPORTED_RX_FUNCTION_EXCEPTION
        End Set
    End Property

    Public Overrides Property RXV_PS_CORR As UInt16
        Get
            ' Unlike the neighbouring getters, this one calls Read_RXV_PS_VGA when the interface
            ' is open and then returns pvt_RXV_PS_CORR. Reading can therefore reach the part even
            ' though writing is refused.
            If (IoInterface.IsOpen) Then Read_RXV_PS_VGA()

            Return pvt_RXV_PS_CORR
        End Get
        Set(value As UInt16)
            Throw UNSUPPORTED_RX_FUNCTION_EXCEPTION
        End Set
    End Property

    Public Overrides Property RXV_PS_PT As UInt16
        Get
            Throw UNSUPPORTED_RX_FUNCTION_EXCEPTION
        End Get
        Set(value As UInt16)
            Throw UNSUPPORTED_RX_FUNCTION_EXCEPTION
        End Set
    End Property

    Public Overrides Property RXV_PS_BIAS As UInt16
        Get
            Throw UNSUPPORTED_RX_FUNCTION_EXCEPTION
        End Get
        Set(value As UInt16)
            Throw UNSUPPORTED_RX_FUNCTION_EXCEPTION
        End Set
    End Property

    Public Overrides Property RSV_RXV_SPARE1 As UInt16
        Get
            Throw UNSUPPORTED_RX_FUNCTION_EXCEPTION
        End Get
        Set(value As UInt16)
            Throw UNSUPPORTED_RX_FUNCTION_EXCEPTION
        End Set
    End Property

    Public Overrides Property RSV_RXV_SPARE2 As UInt16
        Get
            Throw UNSUPPORTED_RX_FUNCTION_EXCEPTION
        End Get
        Set(value As UInt16)
            Throw UNSUPPORTED_RX_FUNCTION_EXCEPTION
        End Set
    End Property

    Public Overrides Property RSV_ENH_7_4 As UInt16
        Get
            ' The ENH counterpart of RSV_ENV_7_4: it throws both ways, and the low ENH byte is
            ' handled through RSV_ENH_7_0 instead.
            Throw UNSUPPORTED_RX_FUNCTION_EXCEPTION
        End Get
        Set(value As UInt16)
            Throw UNSUPPORTED_RX_FUNCTION_EXCEPTION
        End Set
    End Property

    Public Overrides Property RXH_LNA1_EN As UInt16
        Get
            ' The RXH enables, LNA, VGA and phase-shifter settings mirror the RXV group and throw
            ' on every access.
            Throw UNSUPPORTED_RX_FUNCTION_EXCEPTION
        End Get
        Set(value As UInt16)
            Throw UNSUPPORTED_RX_FUNCTION_EXCEPTION
        End Set
    End Property

    Public Overrides Property RXH_LNA2_EN As UInt16
        Get
            Throw UNSUPPORTED_RX_FUNCTION_EXCEPTION
        End Get
        Set(value As UInt16)
            Throw UNSUPPORTED_RX_FUNCTION_EXCEPTION
        End Set
    End Property

    Public Overrides Property RXH_PS_EN As UInt16
        Get
            Throw UNSUPPORTED_RX_FUNCTION_EXCEPTION
        End Get
        Set(value As UInt16)
            Throw UNSUPPORTED_RX_FUNCTION_EXCEPTION
        End Set
    End Property

    Public Overrides Property RXH_VGA_EN As UInt16
        Get
            Throw UNSUPPORTED_RX_FUNCTION_EXCEPTION
        End Get
        Set(value As UInt16)
            Throw UNSUPPORTED_RX_FUNCTION_EXCEPTION
        End Set
    End Property

    Public Overrides Property RSV_RXH_LNA As UInt16
        Get
            Throw UNSUPPORTED_RX_FUNCTION_EXCEPTION
        End Get
        Set(value As UInt16)
            Throw UNSUPPORTED_RX_FUNCTION_EXCEPTION
        End Set
    End Property

    Public Overrides Property RXH_LNA2_PT As UInt16
        Get
            Throw UNSUPPORTED_RX_FUNCTION_EXCEPTION
        End Get
        Set(value As UInt16)
            Throw UNSUPPORTED_RX_FUNCTION_EXCEPTION
        End Set
    End Property

    Public Overrides Property RXH_LNA2_BIAS As UInt16
        Get
            Throw UNSUPPORTED_RX_FUNCTION_EXCEPTION
        End Get
        Set(value As UInt16)
            Throw UNSUPPORTED_RX_FUNCTION_EXCEPTION
        End Set
    End Property

    Public Overrides Property RXH_LNA1_PT As UInt16
        Get
            Throw UNSUPPORTED_RX_FUNCTION_EXCEPTION
        End Get
        Set(value As UInt16)
            Throw UNSUPPORTED_RX_FUNCTION_EXCEPTION
        End Set
    End Property

    Public Overrides Property RXH_LNA1_BIAS As UInt16
        Get
            Throw UNSUPPORTED_RX_FUNCTION_EXCEPTION
        End Get
        Set(value As UInt16)
            Throw UNSUPPORTED_RX_FUNCTION_EXCEPTION
        End Set
    End Property

    Public Overrides Property RXH_LINMODE As UInt16
        Get
            Throw UNSUPPORTED_RX_FUNCTION_EXCEPTION
        End Get
        Set(value As UInt16)
            Throw UNSUPPORTED_RX_FUNCTION_EXCEPTION
        End Set
    End Property

    Public Overrides Property RXH_LINMODE_EXTPINEN As UInt16
        Get
            Throw UNSUPPORTED_RX_FUNCTION_EXCEPTION
        End Get
        Set(value As UInt16)
            Throw UNSUPPORTED_RX_FUNCTION_EXCEPTION
        End Set
    End Property

    Public Overrides Property RSV_RXH_PS_VGA As UInt16
        Get
            Throw UNSUPPORTED_RX_FUNCTION_EXCEPTION
        End Get
        Set(value As UInt16)
            Throw UNSUPPORTED_RX_FUNCTION_EXCEPTION
        End Set
    End Property

    Public Overrides Property RXH_VGA_PT As UInt16
        Get
            Throw UNSUPPORTED_RX_FUNCTION_EXCEPTION
        End Get
        Set(value As UInt16)
            Throw UNSUPPORTED_RX_FUNCTION_EXCEPTION
        End Set
    End Property

    Public Overrides Property RXH_VGA_BIAS As UInt16
        Get
            Throw UNSUPPORTED_RX_FUNCTION_EXCEPTION
        End Get
        Set(value As UInt16)
            Throw UNSUPPORTED_RX_FUNCTION_EXCEPTION
        End Set
    End Property

    Public Overrides Property RSV_RXH_6_5 As UInt16
        Get
            Throw UNSUPPORTED_RX_FUNCTION_EXCEPTION
        End Get
        Set(value As UInt16)
            Throw UNSUPPORTED_RX_FUNCTION_EXCEPTION
        End Set
    End Property

    Public Overrides Property RXH_GAIN_CORR As UInt16
        Get
            ' Unlike RXV_GAIN_CORR, this getter throws as well. RXH_PHASE_CORR and RXH_PS_CORR
            ' below also throw on get, so none of the RXH correction values can be read.
            Throw UNSUPPORTED_RX_FUNCTION_EXCEPTION
        End Get
        Set(value As UInt16)
            Throw UNSUPPORTED_RX_FUNCTION_EXCEPTION
        End Set
    End Property

    Public Overrides Property RXH_PHASE_CORR As UInt16
        Get
            Throw UNSUPPORTED_RX_FUNCTION_EXCEPTION
        End Get
        Set(value As UInt16)
            Throw UNSUPPORTED_RX_FUNCTION_EXCEPTION
        End Set
    End Property

    Public Overrides Property RXH_PS_CORR As UInt16
        Get
            Throw UNSUPPORTED_RX_FUNCTION_EXCEPTION
        End Get
        Set(value As UInt16)
            Throw UNSUPPORTED_RX_FUNCTION_EXCEPTION
        End Set
    End Property

    Public Overrides Property RXH_PS_PT As UInt16
        Get
            Throw UNSUPPORTED_RX_FUNCTION_EXCEPTION
        End Get
        Set(value As UInt16)
            Throw UNSUPPORTED_RX_FUNCTION_EXCEPTION
        End Set
    End Property

    Public Overrides Property RXH_PS_BIAS As UInt16
        Get
            Throw UNSUPPORTED_RX_FUNCTION_EXCEPTION
        End Get
        Set(value As UInt16)
            Throw UNSUPPORTED_RX_FUNCTION_EXCEPTION
        End Set
    End Property

    Public Overrides Property RSV_RXH_SPARE1 As UInt16
        Get
            Throw UNSUPPORTED_RX_FUNCTION_EXCEPTION
        End Get
        Set(value As UInt16)
            Throw UNSUPPORTED_RX_FUNCTION_EXCEPTION
        End Set
    End Property

    Public Overrides Property RSV_RXH_SPARE2 As UInt16
        Get
            Throw UNSUPPORTED_RX_FUNCTION_EXCEPTION
        End Get
        Set(value As UInt16)
            Throw UNSUPPORTED_RX_FUNCTION_EXCEPTION
        End Set
    End Property

    Public Overrides Property RXV_PHASE_CTRL_1 As UInt16
        Get
            ' The per-channel receive members for channels 1 to 4 (phase, gain, VGA LUT value,
            ' reserved bias bits, gain mode and channel bias) all throw. This holds even though
            ' setDeviceDefaultsF6506 assigns cached values for the phase, gain, gain-mode and bias
            ' fields.
            Throw UNSUPPORTED_RX_FUNCTION_EXCEPTION
        End Get
        Set(value As UInt16)
            Throw UNSUPPORTED_RX_FUNCTION_EXCEPTION
        End Set
    End Property

    Public Overrides Property RXV_GAIN_CTRL_1 As UInt16
        Get
            Throw UNSUPPORTED_RX_FUNCTION_EXCEPTION
        End Get
        Set(value As UInt16)
            Throw UNSUPPORTED_RX_FUNCTION_EXCEPTION
        End Set
    End Property

    Public Overrides Property RXV_VGA_LUT_VALUE_1 As UInt16
        Get
            Throw UNSUPPORTED_RX_FUNCTION_EXCEPTION
        End Get
        Set(value As UInt16)
            Throw UNSUPPORTED_RX_FUNCTION_EXCEPTION
        End Set
    End Property

    Public Overrides Property RXV_PHASE_CTRL_2 As UInt16
        Get
            Throw UNSUPPORTED_RX_FUNCTION_EXCEPTION
        End Get
        Set(value As UInt16)
            Throw UNSUPPORTED_RX_FUNCTION_EXCEPTION
        End Set
    End Property

    Public Overrides Property RXV_GAIN_CTRL_2 As UInt16
        Get
            Throw UNSUPPORTED_RX_FUNCTION_EXCEPTION
        End Get
        Set(value As UInt16)
            Throw UNSUPPORTED_RX_FUNCTION_EXCEPTION
        End Set
    End Property

    Public Overrides Property RXV_VGA_LUT_VALUE_2 As UInt16
        Get
            Throw UNSUPPORTED_RX_FUNCTION_EXCEPTION
        End Get
        Set(value As UInt16)
            Throw UNSUPPORTED_RX_FUNCTION_EXCEPTION
        End Set
    End Property

    Public Overrides Property RXV_PHASE_CTRL_3 As UInt16
        Get
            Throw UNSUPPORTED_RX_FUNCTION_EXCEPTION
        End Get
        Set(value As UInt16)
            Throw UNSUPPORTED_RX_FUNCTION_EXCEPTION
        End Set
    End Property

    Public Overrides Property RXV_GAIN_CTRL_3 As UInt16
        Get
            Throw UNSUPPORTED_RX_FUNCTION_EXCEPTION
        End Get
        Set(value As UInt16)
            Throw UNSUPPORTED_RX_FUNCTION_EXCEPTION
        End Set
    End Property

    Public Overrides Property RXV_VGA_LUT_VALUE_3 As UInt16
        Get
            Throw UNSUPPORTED_RX_FUNCTION_EXCEPTION
        End Get
        Set(value As UInt16)
            Throw UNSUPPORTED_RX_FUNCTION_EXCEPTION
        End Set
    End Property

    Public Overrides Property RXV_PHASE_CTRL_4 As UInt16
        Get
            Throw UNSUPPORTED_RX_FUNCTION_EXCEPTION
        End Get
        Set(value As UInt16)
            Throw UNSUPPORTED_RX_FUNCTION_EXCEPTION
        End Set
    End Property

    Public Overrides Property RXV_GAIN_CTRL_4 As UInt16
        Get
            Throw UNSUPPORTED_RX_FUNCTION_EXCEPTION
        End Get
        Set(value As UInt16)
            Throw UNSUPPORTED_RX_FUNCTION_EXCEPTION
        End Set
    End Property

    Public Overrides Property RXV_VGA_LUT_VALUE_4 As UInt16
        Get
            Throw UNSUPPORTED_RX_FUNCTION_EXCEPTION
        End Get
        Set(value As UInt16)
            Throw UNSUPPORTED_RX_FUNCTION_EXCEPTION
        End Set
    End Property

    Public Overrides Property RSV_RXV_BIAS_1 As UInt16
        Get
            ' Reserved bias bits for each receive channel are blocked too, so generic per-channel
            ' loops over the base class's receive members fail on the first one they touch.
            Throw UNSUPPORTED_RX_FUNCTION_EXCEPTION
        End Get
        Set(value As UInt16)
            Throw UNSUPPORTED_RX_FUNCTION_EXCEPTION
        End Set
    End Property

    Public Overrides Property RXV_GAIN_MODE_1 As UInt16
        Get
            Throw UNSUPPORTED_RX_FUNCTION_EXCEPTION
        End Get
        Set(value As UInt16)
            Throw UNSUPPORTED_RX_FUNCTION_EXCEPTION
        End Set
    End Property

    Public Overrides Property RXV_CH_BIAS_1 As UInt16
        Get
            Throw UNSUPPORTED_RX_FUNCTION_EXCEPTION
        End Get
        Set(value As UInt16)
            Throw UNSUPPORTED_RX_FUNCTION_EXCEPTION
        End Set
    End Property

    Public Overrides Property RSV_RXV_BIAS_2 As UInt16
        Get
            Throw UNSUPPORTED_RX_FUNCTION_EXCEPTION
        End Get
        Set(value As UInt16)
            Throw UNSUPPORTED_RX_FUNCTION_EXCEPTION
        End Set
    End Property

    Public Overrides Property RXV_GAIN_MODE_2 As UInt16
        Get
            Throw UNSUPPORTED_RX_FUNCTION_EXCEPTION
        End Get
        Set(value As UInt16)
            Throw UNSUPPORTED_RX_FUNCTION_EXCEPTION
        End Set
    End Property

    Public Overrides Property RXV_CH_BIAS_2 As UInt16
        Get
            Throw UNSUPPORTED_RX_FUNCTION_EXCEPTION
        End Get
        Set(value As UInt16)
            Throw UNSUPPORTED_RX_FUNCTION_EXCEPTION
        End Set
    End Property

    Public Overrides Property RSV_RXV_BIAS_3 As UInt16
        Get
            Throw UNSUPPORTED_RX_FUNCTION_EXCEPTION
        End Get
        Set(value As UInt16)
            Throw UNSUPPORTED_RX_FUNCTION_EXCEPTION
        End Set
    End Property

    Public Overrides Property RXV_GAIN_MODE_3 As UInt16
        Get
            Throw UNSUPPORTED_RX_FUNCTION_EXCEPTION
        End Get
        Set(value As UInt16)
            Throw UNSUPPORTED_RX_FUNCTION_EXCEPTION
        End Set
    End Property

    Public Overrides Property RXV_CH_BIAS_3 As UInt16
        Get
            Throw UNSUPPORTED_RX_FUNCTION_EXCEPTION
        End Get
        Set(value As UInt16)
            Throw UNSUPPORTED_RX_FUNCTION_EXCEPTION
        End Set
    End Property

    Public Overrides Property RSV_RXV_BIAS_4 As UInt16
        Get
            Throw UNSUPPORTED_RX_FUNCTION_EXCEPTION
        End Get
        Set(value As UInt16)
            Throw UNSUPPORTED_RX_FUNCTION_EXCEPTION
        End Set
    End Property

    Public Overrides Property RXV_GAIN_MODE_4 As UInt16
        Get
            Throw UNSUPPORTED_RX_FUNCTION_EXCEPTION
        End Get
        Set(value As UInt16)
            Throw UNSUPPORTED_RX_FUNCTION_EXCEPTION
        End Set
    End Property

    Public Overrides Property RXV_CH_BIAS_4 As UInt16
        Get
            Throw UNSUPPORTED_RX_FUNCTION_EXCEPTION
        End Get
        Set(value As UInt16)
            Throw UNSUPPORTED_RX_FUNCTION_EXCEPTION
        End Set
    End Property
    Public Overrides Property RXH_PHASE_CTRL_1 As UInt16
        Get
            ' The RXH per-channel block repeats the RXV pattern: every accessor from channel 1 to
            ' channel 4 throws.
            Throw UNSUPPORTED_RX_FUNCTION_EXCEPTION
        End Get
        Set(value As UInt16)
            Throw UNSUPPORTED_RX_FUNCTION_EXCEPTION
        End Set
    End Property

    Public Overrides Property RXH_GAIN_CTRL_1 As UInt16
        Get
            Throw UNSUPPORTED_RX_FUNCTION_EXCEPTION
        End Get
        Set(value As UInt16)
            Throw UNSUPPORTED_RX_FUNCTION_EXCEPTION
        End Set
    End Property

    Public Overrides Property RXH_VGA_LUT_VALUE_1 As UInt16
        Get
            Throw UNSUPPORTED_RX_FUNCTION_EXCEPTION
        End Get
        Set(value As UInt16)
            Throw UNSUPPORTED_RX_FUNCTION_EXCEPTION
        End Set
    End Property

    Public Overrides Property RXH_PHASE_CTRL_2 As UInt16
        Get
            Throw UNSUPPORTED_RX_FUNCTION_EXCEPTION
        End Get
        Set(value As UInt16)
            Throw UNSUPPORTED_RX_FUNCTION_EXCEPTION
        End Set
    End Property

    Public Overrides Property RXH_GAIN_CTRL_2 As UInt16
        Get
            Throw UNSUPPORTED_RX_FUNCTION_EXCEPTION
        End Get
        Set(value As UInt16)
            Throw UNSUPPORTED_RX_FUNCTION_EXCEPTION
        End Set
    End Property

    Public Overrides Property RXH_VGA_LUT_VALUE_2 As UInt16
        Get
            Throw UNSUPPORTED_RX_FUNCTION_EXCEPTION
        End Get
        Set(value As UInt16)
            Throw UNSUPPORTED_RX_FUNCTION_EXCEPTION
        End Set
    End Property

    Public Overrides Property RXH_PHASE_CTRL_3 As UInt16
        Get
            Throw UNSUPPORTED_RX_FUNCTION_EXCEPTION
        End Get
        Set(value As UInt16)
            Throw UNSUPPORTED_RX_FUNCTION_EXCEPTION
        End Set
    End Property

    Public Overrides Property RXH_GAIN_CTRL_3 As UInt16
        Get
            Throw UNSUPPORTED_RX_FUNCTION_EXCEPTION
        End Get
        Set(value As UInt16)
            Throw UNSUPPORTED_RX_FUNCTION_EXCEPTION
        End Set
    End Property

    Public Overrides Property RXH_VGA_LUT_VALUE_3 As UInt16
        Get
            Throw UNSUPPORTED_RX_FUNCTION_EXCEPTION
        End Get
        Set(value As UInt16)
            Throw UNSUPPORTED_RX_FUNCTION_EXCEPTION
        End Set
    End Property

    Public Overrides Property RXH_PHASE_CTRL_4 As UInt16
        Get
            Throw UNSUPPORTED_RX_FUNCTION_EXCEPTION
        End Get
        Set(value As UInt16)
            Throw UNSUPPORTED_RX_FUNCTION_EXCEPTION
        End Set
    End Property

    Public Overrides Property RXH_GAIN_CTRL_4 As UInt16
        Get
            Throw UNSUPPORTED_RX_FUNCTION_EXCEPTION
        End Get
        Set(value As UInt16)
            Throw UNSUPPORTED_RX_FUNCTION_EXCEPTION
        End Set
    End Property

    Public Overrides Property RXH_VGA_LUT_VALUE_4 As UInt16
        Get
            Throw UNSUPPORTED_RX_FUNCTION_EXCEPTION
        End Get
        Set(value As UInt16)
            Throw UNSUPPORTED_RX_FUNCTION_EXCEPTION
        End Set
    End Property

    Public Overrides Property RSV_RXH_BIAS_1 As UInt16
        Get
            Throw UNSUPPORTED_RX_FUNCTION_EXCEPTION
        End Get
        Set(value As UInt16)
            Throw UNSUPPORTED_RX_FUNCTION_EXCEPTION
        End Set
    End Property

    Public Overrides Property RXH_GAIN_MODE_1 As UInt16
        Get
            ' Gain mode for the RXH channels throws in both directions. The cached
            ' pvt_RXH_GAIN_MODE fields keep the 0 from the defaults, but this property cannot
            ' report it.
            Throw UNSUPPORTED_RX_FUNCTION_EXCEPTION
        End Get
        Set(value As UInt16)
            Throw UNSUPPORTED_RX_FUNCTION_EXCEPTION
        End Set
    End Property

    Public Overrides Property RXH_CH_BIAS_1 As UInt16
        Get
            Throw UNSUPPORTED_RX_FUNCTION_EXCEPTION
        End Get
        Set(value As UInt16)
            Throw UNSUPPORTED_RX_FUNCTION_EXCEPTION
        End Set
    End Property

    Public Overrides Property RSV_RXH_BIAS_2 As UInt16
        Get
            Throw UNSUPPORTED_RX_FUNCTION_EXCEPTION
        End Get
        Set(value As UInt16)
            Throw UNSUPPORTED_RX_FUNCTION_EXCEPTION
        End Set
    End Property

    Public Overrides Property RXH_GAIN_MODE_2 As UInt16
        Get
            Throw UNSUPPORTED_RX_FUNCTION_EXCEPTION
        End Get
        Set(value As UInt16)
            Throw UNSUPPORTED_RX_FUNCTION_EXCEPTION
        End Set
    End Property

    Public Overrides Property RXH_CH_BIAS_2 As UInt16
        Get
            Throw UNSUPPORTED_RX_FUNCTION_EXCEPTION
        End Get
        Set(value As UInt16)
            Throw UNSUPPORTED_RX_FUNCTION_EXCEPTION
        End Set
    End Property

    Public Overrides Property RSV_RXH_BIAS_3 As UInt16
        Get
            Throw UNSUPPORTED_RX_FUNCTION_EXCEPTION
        End Get
        Set(value As UInt16)
            Throw UNSUPPORTED_RX_FUNCTION_EXCEPTION
        End Set
    End Property

    Public Overrides Property RXH_GAIN_MODE_3 As UInt16
        Get
            Throw UNSUPPORTED_RX_FUNCTION_EXCEPTION
        End Get
        Set(value As UInt16)
            Throw UNSUPPORTED_RX_FUNCTION_EXCEPTION
        End Set
    End Property

    Public Overrides Property RXH_CH_BIAS_3 As UInt16
        Get
            Throw UNSUPPORTED_RX_FUNCTION_EXCEPTION
        End Get
        Set(value As UInt16)
            Throw UNSUPPORTED_RX_FUNCTION_EXCEPTION
        End Set
    End Property

    Public Overrides Property RSV_RXH_BIAS_4 As UInt16
        Get
            Throw UNSUPPORTED_RX_FUNCTION_EXCEPTION
        End Get
        Set(value As UInt16)
            Throw UNSUPPORTED_RX_FUNCTION_EXCEPTION
        End Set
    End Property

    Public Overrides Property RXH_GAIN_MODE_4 As UInt16
        Get
            Throw UNSUPPORTED_RX_FUNCTION_EXCEPTION
        End Get
        Set(value As UInt16)
            Throw UNSUPPORTED_RX_FUNCTION_EXCEPTION
        End Set
    End Property

    Public Overrides Property RXH_CH_BIAS_4 As UInt16
        Get
            ' Channel 4 receive bias is blocked like the others. pvt_RXH_CH_BIAS_4 still receives
            ' 3 from setDeviceDefaultsF6506 but cannot be read or changed through this property.
            Throw UNSUPPORTED_RX_FUNCTION_EXCEPTION
        End Get
        Set(value As UInt16)
            Throw UNSUPPORTED_RX_FUNCTION_EXCEPTION
        End Set
    End Property



End Class
