' Holds the constants and per-instance state that the F5xx8 class shares across its partial files:
' GPIO and SPI bit positions with their idle defaults, channel and orientation codes, address and
' LUT limits, a device description, gain LUT dictionaries, clock rates, and one UInt16 shadow per
' register field. Nothing here runs logic, so every shadow reads 0 until other code of the class
' assigns it. bindingFlag selects instance members, public or not, matched by name regardless of
' case. Because Static is not in that set, a lookup using it never returns the Const members
' declared here. Under Option Strict On, moving a UInt32 LUT value into a UInt16 shadow, or a
' UInt32 address into an Integer key, needs an explicit conversion.
Option Strict On
Imports System.ComponentModel.TypeConverter
Imports F5xx8_DLL.F5xx8_DLL
Imports F5xx8_DLL.F5xx8.SpiCsNumTypes

Partial Public Class F5xx8
    Implements System.ComponentModel.INotifyPropertyChanged
#Region " VARIABLES "

    ' Declare a constant you will use to determine what fields in which classes you
    ' want to save and restore
    Protected Const bindingFlag As Reflection.BindingFlags =
    Reflection.BindingFlags.IgnoreCase Or
        Reflection.BindingFlags.Instance Or
        Reflection.BindingFlags.Public Or
        Reflection.BindingFlags.NonPublic


    ''' <summary>
    ''' This class-level Const is separate from the conditional compilation symbol with the same
    ''' name. #If DEBUG tests the build setting, not this member. If DEBUG Then in ordinary code
    ''' reads this value, which is always True, so such branches run in every build.
    ''' </summary>
    Public Const DEBUG As Boolean = True

    ''' <summary>
    ''' 1023 is also LUT_ADDRESS_MAX, so the RX slot is the last index of the 0..1023 range, and a
    ''' loop to LUT_ADDRESS_MAX inclusive reaches it. Comparing this UInt16 with that UInt32 limit
    ''' widens without a cast.
    ''' </summary>
    Public Const FBS_GUI_RX_INDEX As UInt16 = 1023         ' The handshake resides at the end of the dialect table
    ''' <summary>
    ''' TX sits one below RX at 1022, so together they are the top two indices of that range. An
    ''' address range that keeps clear of both must stop at 1021.
    ''' </summary>
    Public Const FBS_GUI_TX_INDEX As UInt16 = 1022         ' The handshake resides at the end of the dialect table
#Disable Warning BC42301 ' XML comment block must be immediately preceded by a valid language element
    ' <remarks>DEFAULT FT MPSSE GPIO values. This is used to specify Value and Direction of each of the 8 bot GPIOs of the
    ' chip CN1 on Erie Board</remarks>
#Enable Warning BC42301 ' XML comment block must be immediately preceded by a valid language element
    ''' <summary>
    ''' &amp;H8 is binary 0000_1000, with only bit 3 set. Bit 3 is SPI_CS0_BIT_NUMBER, and putting
    ''' together the SPI idle defaults (CS0 = 1; MISO, MOSI and SCLK = 0) as default shifted by bit
    ''' number gives 1 &lt;&lt; 3 = &amp;H8, the same byte.
    ''' </summary>
    Public Const DEFAULT_FT_MPSSE_LOW_BUS_IDLE_VALUE As Byte = &H8      ' Bits 6:0 always reside with the self test board - Only used for NON Shift Buffer devices
    ''' <summary>
    ''' &amp;HFB is binary 1111_1011, with every bit set except bit 2, the same position as
    ''' SPI_MISO_BIT_NUMBER and GPIO_RESET_BIT_NUMBER.
    ''' </summary>
    Public Const DEFAULT_FT_MPSSE_LOW_BUS_IDLE_DIR As Byte = &HFB

    ''' <summary>
    ''' The level-shift variant idles at &amp;HFB, the same byte as the plain direction mask, so bit
    ''' 2 is its only low bit. Compared with the plain idle value &amp;H8, it differs in every bit
    ''' except bits 2 and 3.
    ''' </summary>
    Public Const DEFAULT_FT_MPSSE_LEV_SHIFT_LOW_BUS_IDLE_VALUE As Byte = &HFB      ' Bits 6:0 always reside with the self test board - Only used for NON Shift Buffer devices
    ''' <summary>
    ''' &amp;HFF sets all eight direction bits, unlike the plain mask &amp;HFB, which clears bit 2.
    ''' </summary>
    Public Const DEFAULT_FT_MPSSE_LEV_SHIFT_LOW_BUS_IDLE_DIR As Byte = &HFF


    ' WARNING on this bus, the actual hardware pin direction is opposite of the FTDI drive direction
    '   If FTDI is configured for input, then the IO chip is configured for output.

    '*********** Shift Buffer devices *********************'
    Protected Const GPIO_STROBE_BIT_NUMBER As Byte = &H0
    ''' <summary>
    ''' Bit 0 has mask &amp;H1. With a default of 0, the strobe adds nothing to an idle byte built
    ''' from these defaults.
    ''' </summary>
    Protected Const GPIO_STROBE_DEFAULT As Byte = &H0        ' SCS bar moved to GPIO counting at 1 - 2017.10.24

    ''' <summary>
    ''' Bit 4 (mask &amp;H10) is also GPIO_ADDR0_BIT_NUMBER. The LNA switch and address bit 0
    ''' therefore occupy the same position in one GPIO byte, and a value written for one is the
    ''' value seen for the other.
    ''' </summary>
    Protected Const GPIO_LNA_SW_BIT_NUMBER As Byte = &H4
    Protected Const GPIO_LNA_SW_DEFAULT As Byte = &H0 ' The 40mhz shifts should start with &H0 tx to disable

    ''' <summary>
    ''' Bit 2 has mask &amp;H4. SPI_MISO_BIT_NUMBER also has the number 2, but the GPIO and SPI
    ''' constants are separate sets, so the shared number means the same position only when both are
    ''' applied to the same byte.
    ''' </summary>
    Protected Const GPIO_RESET_BIT_NUMBER As Byte = &H2
    ''' <summary>
    ''' This is the only GPIO default that is 1. Shifted to its position it gives 1 &lt;&lt; 2 =
    ''' &amp;H4, so an idle byte assembled from all the GPIO defaults here is &amp;H4.
    ''' </summary>
    Protected Const GPIO_RESET_DEFAULT As Byte = &H1

    ''' <summary>
    ''' Bit 6 (mask &amp;H40) is shared with GPIO_ADDR1_BIT_NUMBER, the same kind of overlap as the
    ''' LNA switch and address bit 0.
    ''' </summary>
    Protected Const GPIO_TRIGGER_BIT_NUMBER As Byte = &H6
    Protected Const GPIO_TRIGGER_DEFAULT As Byte = &H0


    ''' <summary>
    ''' The address bits are not in positional order: ADDR0 is bit 4, ADDR1 bit 6, ADDR2 bit 5 and
    ''' ADDR3 bit 7. Each bit of a 4-bit address a must be moved on its own. For example, a = 5
    ''' (ADDR0 and ADDR2 set) gives (1 &lt;&lt; 4) Or (1 &lt;&lt; 5) = &amp;H30, not 5 &lt;&lt; 4 =
    ''' &amp;H50.
    ''' </summary>
    Protected Const GPIO_ADDR0_BIT_NUMBER As Byte = &H4
    ''' <summary>
    ''' All four address defaults are 0, so the default address adds no bits to the byte.
    ''' </summary>
    Protected Const GPIO_ADDR0_DEFAULT As Byte = 0
    ''' <summary>
    ''' ADDR1 at bit 6 and ADDR3 at bit 7 take the top two positions. So a = 2 (only ADDR1) maps to
    ''' &amp;H40, and a = 8 (only ADDR3) maps to &amp;H80.
    ''' </summary>
    Protected Const GPIO_ADDR1_BIT_NUMBER As Byte = &H6
    Protected Const GPIO_ADDR1_DEFAULT As Byte = 0
    Protected Const GPIO_ADDR2_BIT_NUMBER As Byte = &H5
    Protected Const GPIO_ADDR2_DEFAULT As Byte = 0
    Protected Const GPIO_ADDR3_BIT_NUMBER As Byte = &H7
    Protected Const GPIO_ADDR3_DEFAULT As Byte = 0



    ''''''' THE HARDWARE ORGANIZES THIS FLOWING BUS WITH HIGHEST BIT MSB AND LOWEST BIT LSB)
    Protected Const SPI_CS0_BIT_NUMBER As Byte = &H3 ' Mapped to CS Bit 3 on 1st SPI board rev- CS0 is true for CS_N bit and channel 1 for CS_C bit
    ''' <summary>
    ''' SCLK at bit 0, MOSI at bit 1, MISO at bit 2 and CS0 at bit 3 fill the low nibble in that
    ''' order, with masks &amp;H1, &amp;H2, &amp;H4 and &amp;H8. Bits 4 to 7 carry no SPI line here.
    ''' </summary>
    Protected Const SPI_MISO_BIT_NUMBER As Byte = &H2
    Protected Const SPI_MOSI_BIT_NUMBER As Byte = &H1
    Protected Const SPI_SCLK_BIT_NUMBER As Byte = &H0

    ''' <summary>
    ''' CS0 is the only SPI line whose default is 1. Shifted to bit 3 it gives &amp;H8, while the
    ''' MISO, MOSI and SCLK defaults leave bits 0 to 2 clear.
    ''' </summary>
    Protected Const SPI_CS0_DEFAULT As Byte = 1
    Protected Const SPI_MISO_DEFAULT As Byte = &H0
    Protected Const SPI_MOSI_DEFAULT As Byte = &H0
    Protected Const SPI_SCLK_DEFAULT As Byte = &H0


    ''''''' NON SHIFT BUFFER DEVICES '''''''''''''''
    '''''ALL Chip selects reside on a separate PORT those lines should always be set as outputs
    ''''' BELOW THIS LINE IS NO LONGER SUPPORTED


    Public Const CHAN1 As Byte = 1
    ''' <summary>
    ''' The channel codes are one-based: CHAN1 to CHAN32 equal 1 to 32, and no code is 0. A
    ''' zero-based index i therefore corresponds to the constant whose value is i + 1.
    ''' </summary>
    Public Const CHAN2 As Byte = 2
    Public Const CHAN3 As Byte = 3
    Public Const CHAN4 As Byte = 4
    Public Const CHAN5 As Byte = 5
    Public Const CHAN6 As Byte = 6
    Public Const CHAN7 As Byte = 7
    Public Const CHAN8 As Byte = 8
    Public Const CHAN9 As Byte = 9
    Public Const CHAN10 As Byte = 10
    Public Const CHAN11 As Byte = 11
    Public Const CHAN12 As Byte = 12
    Public Const CHAN13 As Byte = 13
    Public Const CHAN14 As Byte = 14
    Public Const CHAN15 As Byte = 15
    Public Const CHAN16 As Byte = 16
    Public Const CHAN17 As Byte = 17
    Public Const CHAN18 As Byte = 18
    Public Const CHAN19 As Byte = 19
    Public Const CHAN20 As Byte = 20
    Public Const CHAN21 As Byte = 21
    Public Const CHAN22 As Byte = 22
    Public Const CHAN23 As Byte = 23
    Public Const CHAN24 As Byte = 24
    Public Const CHAN25 As Byte = 25
    Public Const CHAN26 As Byte = 26
    Public Const CHAN27 As Byte = 27
    Public Const CHAN28 As Byte = 28
    Public Const CHAN29 As Byte = 29
    Public Const CHAN30 As Byte = 30
    Public Const CHAN31 As Byte = 31
    ''' <summary>
    ''' 32 is the last code, and it is also the highest suffix of the pvt_ADC_DONE_n and
    ''' pvt_ADC_VALUE_n shadows.
    ''' </summary>
    Public Const CHAN32 As Byte = 32

    ''' <summary>
    ''' Only 0 and 1 are defined here. A Byte from elsewhere may hold 2 to 255 and equal neither, so
    ''' treating "not VERTICAL" as HORIZONTAL also accepts those values.
    ''' </summary>
    Public Const VERTICAL As Byte = 0
    Public Const HORIZONTAL As Byte = 1

    ''' <summary>
    ''' Output is 1 and input is 0. In that bit-per-line sense, a direction byte of &amp;HFF has
    ''' every line at DIRECTION_OUTPUT.
    ''' </summary>
    Public Const DIRECTION_OUTPUT As Byte = 1
    Public Const DIRECTION_INPUT As Byte = 0

    ''' <summary>
    ''' &amp;H1 is an Integer literal widened to Double, so the value is 1.0 MHz. Option Strict
    ''' accepts it because Integer to Double is a widening conversion.
    ''' </summary>
    Public Const DEFAULT_SPI_MPSSE_CLOCK_RATE_MHZ As Double = &H1

    ''' <summary>
    ''' &amp;H7F is 127, the largest 7-bit value, so a device address of 128 fails a &lt;=
    ''' MAX_DEVICE_ADDRESS check.
    ''' </summary>
    Public Const MAX_DEVICE_ADDRESS As Byte = &H7F
    ''' <summary>
    ''' The register address limit is also 127, giving 128 register addresses, 0 to 127.
    ''' </summary>
    Public Const MAX_REGISTER_ADDRESS As Byte = &H7F
    ''' <summary>
    ''' &amp;H10 is 16 bits per register, which matches the UInt16 type of every pvt_ shadow field
    ''' below. Any register field up to 16 bits wide fits in one shadow.
    ''' </summary>
    Public Const REGISTER_BIT_SIZE As Byte = &H10

    ''' <summary>
    ''' This is an inclusive maximum: addresses run 0..1023, 1024 entries, which is 2^10 - 1 at the
    ''' top. It is UInt32 while the LUT dictionaries use Integer keys, so under Option Strict On an
    ''' address of this type needs CInt before use as a key. 1023 converts without overflow.
    ''' </summary>
    Public Const LUT_ADDRESS_MAX As UInt32 = 1023
    ''' <summary>
    ''' This is also inclusive, so c &lt;= LUT_CHANNEL_MAX accepts 0 to 3 as UInt32 and rejects 4.
    ''' </summary>
    Public Const LUT_CHANNEL_MAX As UInt32 = 3
#End Region
#Region "PROTECTED VARIABLES"
    ' Tx VGA gain LUT's for each quadrant
    ' Rx VGA gain LUT's for each quadrant
    ''' <summary>
    ''' TxGainLut and RxGainLut sit beside pvt_TxGainLut and pvt_RxGainLut with the same key and
    ''' value types. They are separate dictionaries, so a change to one shows in the other only if
    ''' both refer to the same instance. All four are declared without New and are Nothing until
    ''' assigned. Integer keys cover LUT addresses 0..LUT_ADDRESS_MAX. Dictionary.Add throws on a
    ''' duplicate key, the indexer throws when reading a missing key, and assigning through the
    ''' indexer overwrites.
    ''' </summary>
    Protected TxGainLut As Dictionary(Of Integer, UInt32)
    ''' <summary>
    ''' Values are UInt32 while the shadow fields are UInt16. CUShort of a value above 65535 throws
    ''' OverflowException under VB's default checking, so the upper half must be masked off before
    ''' narrowing when only the low 16 bits matter.
    ''' </summary>
    Protected RxGainLut As Dictionary(Of Integer, UInt32)

    ' GPIO status -- We need to know if this passes through the shift registers at some point, but we don't
    '  require the ability to change it

#End Region
#Region " SPI CONTROL AND READBACK ESSENTIAL PROPERTIES (USED BY ALL) "
    ' Determine if REGISTER is loaded immediately at CPU write call.  If false then the register is loaded by an updateHardware call

#End Region
#Region " SHIFTREGS STORE VALUES FOR THE F5XX8 "

#End Region
#Region "CLASS STATIC VARIABLES"
    ''' <summary>
    ''' Chr(13) &amp; Chr(10) is a CR LF pair, the same text as vbCrLf, and a doubled pair leaves a
    ''' blank line between groups. The value is a Public Const, so it is copied into any assembly
    ''' that references it, and a change shows there only after that assembly is rebuilt.
    ''' </summary>
    Public Const F5398_DEVICE_INFO As String = "F5398" & Chr(13) & Chr(10) & "Dual 4-Ch Tx/Rx Active Beamforming IC" & Chr(13) & Chr(10) & "37.5GHz - 40.5GHz" & Chr(13) & Chr(10) & Chr(13) & Chr(10) & "-40C to +95C Operating Temperature" & Chr(13) & Chr(10) & Chr(13) & Chr(10) & "Dual Supply Operation" & Chr(13) & Chr(10) & "VDD = 2.4 to 2.6 V" & Chr(13) & Chr(10) & "VDD PA = 2.4 to 2.6V" & Chr(13) & Chr(10) & Chr(13) & Chr(10) & "SPI (Serial Peripheral Interface)" & Chr(13) & Chr(10) & "4-bit Address" & Chr(13) & Chr(10) & "65MHz Maximum Clock Rate" & Chr(13) & Chr(10) & "1.8V Digital Logic" & Chr(13) & Chr(10) & Chr(13) & Chr(10) & "Integrated Temperature Sensor" & Chr(13) & Chr(10) & "Integrated RF Power Sensors" & Chr(13) & Chr(10) & "Programmable Beam-state Memory" & Chr(13) & Chr(10) & "Fast Beam Steering"

#End Region
#Region "F5268 SHIFT REG ENUM VALUES AND ADDRESSES"




#End Region
#Region "F5268 DEVICE ENUM VALUES AND ADDRESSES"

    ' The Device type setting will adjust frequency and scaling constants

    Protected pvt_ReadFrequencyMHz As Double
    ''' <summary>
    ''' Read and write clock rates are kept apart. Nothing here assigns them, so both start at 0.0.
    ''' Double division by a rate still at 0.0 yields Infinity or NaN rather than an exception, so
    ''' an unset rate surfaces as a bad number, not an error.
    ''' </summary>
    Protected pvt_WriteFrequencyMHz As Double
#End Region
#Region "F5268 SENS_CTRL ENUM VALUES"

    ''' <summary>
    ''' This UInt32 starts at 0. Under VB's default overflow checking, decrementing it at 0 throws
    ''' OverflowException instead of wrapping to 4294967295.
    ''' </summary>
    Protected rxQueueLength As UInt32

#End Region
#Region "REGISTER FIELD SHADOW VALUES"
    ''' <summary>
    ''' Each shadow is a Protected, non-Shared field, so GetFields(bindingFlag) returns it. Because
    ''' of IgnoreCase, GetField("PVT_RESET", bindingFlag) finds pvt_RESET. Assigning a shadow only
    ''' changes this object; nothing in these declarations writes to hardware.
    ''' </summary>
    Protected pvt_IO_TEST As UInt16
    Protected pvt_RSV_CTRL_CFG As UInt16
    Protected pvt_SCAN_MODE As UInt16
    Protected pvt_RESET As UInt16
    Protected pvt_SHIFTREG_ADDR_EN As UInt16
    Protected pvt_SHIFTREG_ADDR_PROG As UInt16
    Protected pvt_SA_IDX As UInt16
    Protected pvt_STROBE_PROG As UInt16
    Protected pvt_H_TRN As UInt16
    ''' <summary>
    ''' H and V fields come in pairs (pvt_H_TRN and pvt_V_TRN, pvt_H_EN and pvt_V_EN). Setting one
    ''' never updates its partner, so each must be assigned on its own.
    ''' </summary>
    Protected pvt_V_TRN As UInt16
    Protected pvt_H_EN As UInt16
    Protected pvt_V_EN As UInt16
    Protected pvt_RSV_VLUT As UInt16
    Protected pvt_VLUT_TRN As UInt16
    ''' <summary>
    ''' The VLUT block (RSV, TRN, PTR, then enables V4 down to V1) is mirrored by the HLUT block
    ''' below with the same layout and the same descending order of enables.
    ''' </summary>
    Protected pvt_VLUT_PTR As UInt16
    Protected pvt_V4_EN As UInt16
    Protected pvt_V3_EN As UInt16
    Protected pvt_V2_EN As UInt16
    Protected pvt_V1_EN As UInt16
    Protected pvt_RSV_HLUT As UInt16
    Protected pvt_HLUT_TRN As UInt16
    Protected pvt_HLUT_PTR As UInt16
    Protected pvt_H4_EN As UInt16
    Protected pvt_H3_EN As UInt16
    Protected pvt_H2_EN As UInt16
    Protected pvt_H1_EN As UInt16
    Protected pvt_SCTAT_CTRL As UInt16
    Protected pvt_SCTAT_TRIM As UInt16
    Protected pvt_SCTAT_EN As UInt16
    Protected pvt_PTAT2_SLOPE As UInt16
    Protected pvt_PTADJ As UInt16
    Protected pvt_VBG_SEL As UInt16
    Protected pvt_MBIAS_EN As UInt16
    Protected pvt_RSV_SENS_EN As UInt16
    Protected pvt_TSENS_SEL As UInt16
    Protected pvt_TSENS_EN As UInt16
    ''' <summary>
    ''' There are eight detector enables, four per side, each its own UInt16. Because no array holds
    ''' them, a routine covering all eight must name each field or build the names for reflection.
    ''' </summary>
    Protected pvt_HTX4_PDET_EN As UInt16
    Protected pvt_HTX3_PDET_EN As UInt16
    Protected pvt_HTX2_PDET_EN As UInt16
    Protected pvt_HTX1_PDET_EN As UInt16
    Protected pvt_VTX4_PDET_EN As UInt16
    Protected pvt_VTX3_PDET_EN As UInt16
    Protected pvt_VTX2_PDET_EN As UInt16
    Protected pvt_VTX1_PDET_EN As UInt16
    Protected pvt_RSV_SENS_CTRL As UInt16
    Protected pvt_PD_BIAS_BUF_PROF As UInt16
    Protected pvt_PD_BIAS_BUF_CTRL As UInt16
    Protected pvt_PD_BIAS_PROF As UInt16
    Protected pvt_PD_BIAS_CTRL As UInt16
    Protected pvt_PD_BIAS_EN As UInt16
    Protected pvt_TSENS_CHOPPER_EN As UInt16
    Protected pvt_ID_CLASS As UInt16
    Protected pvt_VARIANTS As UInt16
    Protected pvt_RSV_BIST As UInt16
    Protected pvt_SRAM_DONE As UInt16
    Protected pvt_SRAM_ERR As UInt16
    Protected pvt_SRAM_SEL As UInt16
    Protected pvt_SRAM_CRC As UInt16
    Protected pvt_SRAM_BIST As UInt16
    Protected pvt_SRAM_INIT As UInt16
    Protected pvt_CRC_RESULT As UInt16
    Protected pvt_EXT_7 As UInt16
    Protected pvt_EXT_6 As UInt16
    Protected pvt_EXT_5 As UInt16
    Protected pvt_EXT_4 As UInt16
    Protected pvt_EXT_3 As UInt16
    Protected pvt_EXT_2 As UInt16
    Protected pvt_EXT_1 As UInt16
    ''' <summary>
    ''' TSENSE, PDREF and PD each have one field per channel, H4..H1 and V4..V1, declared high to
    ''' low. TSENSE adds a CORE field, giving 9 + 8 + 8 = 25 fields in this run.
    ''' </summary>
    Protected pvt_TSENSE_H4 As UInt16
    Protected pvt_TSENSE_H3 As UInt16
    Protected pvt_TSENSE_H2 As UInt16
    Protected pvt_TSENSE_H1 As UInt16
    Protected pvt_TSENSE_V4 As UInt16
    Protected pvt_TSENSE_V3 As UInt16
    Protected pvt_TSENSE_V2 As UInt16
    Protected pvt_TSENSE_V1 As UInt16
    Protected pvt_TSENSE_CORE As UInt16
    Protected pvt_PDREF_H4 As UInt16
    Protected pvt_PDREF_H3 As UInt16
    Protected pvt_PDREF_H2 As UInt16
    Protected pvt_PDREF_H1 As UInt16
    Protected pvt_PDREF_V4 As UInt16
    Protected pvt_PDREF_V3 As UInt16
    Protected pvt_PDREF_V2 As UInt16
    Protected pvt_PDREF_V1 As UInt16
    Protected pvt_PD_H4 As UInt16
    Protected pvt_PD_H3 As UInt16
    Protected pvt_PD_H2 As UInt16
    Protected pvt_PD_H1 As UInt16
    Protected pvt_PD_V4 As UInt16
    Protected pvt_PD_V3 As UInt16
    Protected pvt_PD_V2 As UInt16
    Protected pvt_PD_V1 As UInt16
    Protected pvt_RSV_ADC_CTRL As UInt16
    Protected pvt_IDC_TEST As UInt16
    Protected pvt_PD_DIFF_MODE As UInt16
    Protected pvt_OSC_FREQ As UInt16
    Protected pvt_OSC_EN As UInt16
    Protected pvt_AOUT_SEL As UInt16
    Protected pvt_AOUT_EN As UInt16
    Protected pvt_LSB_SEL As UInt16
    Protected pvt_CHOPPER_EN As UInt16
    Protected pvt_ADC_I_X2 As UInt16
    Protected pvt_ADC_START As UInt16
    Protected pvt_RSV_ADC_CLK_CTRL As UInt16
    Protected pvt_ADC_AVG As UInt16
    Protected pvt_BASE_CLK_CTRL As UInt16
    Protected pvt_ADC_CLK_HIGH As UInt16
    Protected pvt_ADC_CLK_LOW As UInt16
    Protected pvt_RSV_OPT_CTRL As UInt16
    Protected pvt_OTP_WR_BIT As UInt16
    Protected pvt_OTP_RW_ADDRESS As UInt16
    Protected pvt_OTP_PROG As UInt16
    Protected pvt_OTP_POR As UInt16
    Protected pvt_OTP_CUR As UInt16
    Protected pvt_OTP_READ As UInt16
    Protected pvt_OTP_EN As UInt16
    Protected pvt_RSV_PCM_CTRL As UInt16
    Protected pvt_PCM_CLK_DIV As UInt16
    Protected pvt_PCM_CH_SEL As UInt16
    Protected pvt_PCM_START As UInt16
    Protected pvt_RSV_SPARE1 As UInt16
    Protected pvt_RSV_SPARE2 As UInt16
    Protected pvt_RSV_PCM_DATA_1 As UInt16
    ''' <summary>
    ''' Each DATA_CHn is preceded by RSV_PCM_DATA_n with the same n, for n = 1 to 3.
    ''' </summary>
    Protected pvt_DATA_CH1 As UInt16
    Protected pvt_RSV_PCM_DATA_2 As UInt16
    Protected pvt_DATA_CH2 As UInt16
    Protected pvt_RSV_PCM_DATA_3 As UInt16
    Protected pvt_DATA_CH3 As UInt16
    ''' <summary>
    ''' The OTP data shadows are declared odd before even (REG1, REG0, REG3, REG2 ... REG15, REG14),
    ''' 16 in all. Reflection makes no promise about field order, so code that needs a given
    ''' register should look it up by name rather than by position.
    ''' </summary>
    Protected pvt_DATA_OTP_REG1 As UInt16
    Protected pvt_DATA_OTP_REG0 As UInt16
    Protected pvt_DATA_OTP_REG3 As UInt16
    Protected pvt_DATA_OTP_REG2 As UInt16
    Protected pvt_DATA_OTP_REG5 As UInt16
    Protected pvt_DATA_OTP_REG4 As UInt16
    Protected pvt_DATA_OTP_REG7 As UInt16
    Protected pvt_DATA_OTP_REG6 As UInt16
    Protected pvt_DATA_OTP_REG9 As UInt16
    Protected pvt_DATA_OTP_REG8 As UInt16
    Protected pvt_DATA_OTP_REG11 As UInt16
    Protected pvt_DATA_OTP_REG10 As UInt16
    Protected pvt_DATA_OTP_REG13 As UInt16
    Protected pvt_DATA_OTP_REG12 As UInt16
    Protected pvt_DATA_OTP_REG15 As UInt16
    Protected pvt_DATA_OTP_REG14 As UInt16
    ''' <summary>
    ''' The V enable group lists TX enables (PA, DA, PS, VGA2, VGA1), then RX enables (LNA1, LNA2,
    ''' PS, VGA). The group starting at pvt_RSV_ENH_15_13 repeats the same names with H in place of
    ''' V.
    ''' </summary>
    Protected pvt_RSV_ENV_15_13 As UInt16
    Protected pvt_TXV_PA_EN As UInt16
    Protected pvt_TXV_DA_EN As UInt16
    Protected pvt_TXV_PS_EN As UInt16
    Protected pvt_TXV_VGA2_EN As UInt16
    Protected pvt_TXV_VGA1_EN As UInt16
    Protected pvt_RSV_ENV_7_4 As UInt16
    Protected pvt_RXV_LNA1_EN As UInt16
    Protected pvt_RXV_LNA2_EN As UInt16
    Protected pvt_RXV_PS_EN As UInt16
    Protected pvt_RXV_VGA_EN As UInt16
    Protected pvt_RSV_RXV_LNA As UInt16
    Protected pvt_RXV_LNA2_PT As UInt16
    Protected pvt_RXV_LNA2_BIAS As UInt16
    Protected pvt_RXV_LNA1_PT As UInt16
    Protected pvt_RXV_LNA1_BIAS As UInt16
    Protected pvt_RXV_LINMODE As UInt16
    Protected pvt_RXV_LINMODE_EXTPINEN As UInt16
    Protected pvt_RSV_RXV_PS_VGA As UInt16
    Protected pvt_RXV_VGA_PT As UInt16
    Protected pvt_RXV_VGA_BIAS As UInt16
    Protected pvt_RSV_RXV_6_5 As UInt16
    ''' <summary>
    ''' RXV declares PHASE_CORR before GAIN_CORR, while RXH and both TX sides declare GAIN_CORR
    ''' first. The order changes no value; it only matters to code that walks the fields in
    ''' sequence.
    ''' </summary>
    Protected pvt_RXV_PHASE_CORR As UInt16
    Protected pvt_RXV_GAIN_CORR As UInt16
    Protected pvt_RXV_PS_CORR As UInt16
    Protected pvt_RXV_PS_PT As UInt16
    Protected pvt_RXV_PS_BIAS As UInt16
    Protected pvt_RSV_RXV_SPARE1 As UInt16
    Protected pvt_RSV_RXV_SPARE2 As UInt16
    Protected pvt_RSV_TXV_PA As UInt16
    Protected pvt_TXV_PA_FB As UInt16
    Protected pvt_TXV_PA_BIASR As UInt16
    Protected pvt_TXV_PA_CASCCAP As UInt16
    Protected pvt_TXV_PA_BG As UInt16
    Protected pvt_TXV_PA_CASCBIAS As UInt16
    Protected pvt_TXV_PA_BIAS As UInt16
    Protected pvt_RSV_TXV_DRV As UInt16
    Protected pvt_TXV_DA_INPUTRTUNE As UInt16
    Protected pvt_TXV_DA_INTERCTUNE As UInt16
    Protected pvt_TXV_DA_INPUTCTUNE As UInt16
    Protected pvt_TXV_DA_PT As UInt16
    Protected pvt_TXV_DA_CASCBIAS As UInt16
    Protected pvt_TXV_DA_BIAS As UInt16
    Protected pvt_RSV_TXV_PS_VGA As UInt16
    Protected pvt_TXV_GAIN_CORR As UInt16
    Protected pvt_TXV_PHASE_CORR As UInt16
    Protected pvt_TXV_PS_CORR As UInt16
    Protected pvt_TXV_PS_PT As UInt16
    Protected pvt_TXV_PS_BIAS As UInt16
    Protected pvt_TXV_VGA2_PT As UInt16
    Protected pvt_TXV_VGA2_BIAS As UInt16
    Protected pvt_TXV_VGA1_PT As UInt16
    Protected pvt_TXV_VGA1_BIAS As UInt16
    Protected pvt_RSV_TXV_SPARE1 As UInt16
    Protected pvt_RSV_TXV_SPARE2 As UInt16
    Protected pvt_RSV_PDETV As UInt16
    Protected pvt_PDETV_ATEST As UInt16
    Protected pvt_PDETV_RANGE As UInt16
    Protected pvt_PDETV_AMPEN As UInt16
    Protected pvt_SW_BIAS_V As UInt16
    ''' <summary>
    ''' The H side begins here and carries the same 60 names as the V side, from pvt_RSV_ENV_15_13
    ''' through pvt_SW_BIAS_V, with H for V. A change to one side's field set must be repeated on
    ''' the other for name-built lookups to stay symmetric.
    ''' </summary>
    Protected pvt_RSV_ENH_15_13 As UInt16
    Protected pvt_TXH_PA_EN As UInt16
    Protected pvt_TXH_DA_EN As UInt16
    Protected pvt_TXH_PS_EN As UInt16
    Protected pvt_TXH_VGA2_EN As UInt16
    Protected pvt_TXH_VGA1_EN As UInt16
    Protected pvt_RSV_ENH_7_4 As UInt16
    Protected pvt_RXH_LNA1_EN As UInt16
    Protected pvt_RXH_LNA2_EN As UInt16
    Protected pvt_RXH_PS_EN As UInt16
    Protected pvt_RXH_VGA_EN As UInt16
    Protected pvt_RSV_RXH_LNA As UInt16
    Protected pvt_RXH_LNA2_PT As UInt16
    Protected pvt_RXH_LNA2_BIAS As UInt16
    Protected pvt_RXH_LNA1_PT As UInt16
    Protected pvt_RXH_LNA1_BIAS As UInt16
    Protected pvt_RXH_LINMODE As UInt16
    Protected pvt_RXH_LINMODE_EXTPINEN As UInt16
    Protected pvt_RSV_RXH_PS_VGA As UInt16
    Protected pvt_RXH_VGA_PT As UInt16
    Protected pvt_RXH_VGA_BIAS As UInt16
    Protected pvt_RSV_RXH_6_5 As UInt16
    Protected pvt_RXH_GAIN_CORR As UInt16
    Protected pvt_RXH_PHASE_CORR As UInt16
    Protected pvt_RXH_PS_CORR As UInt16
    Protected pvt_RXH_PS_PT As UInt16
    Protected pvt_RXH_PS_BIAS As UInt16
    Protected pvt_RSV_RXH_SPARE1 As UInt16
    Protected pvt_RSV_RXH_SPARE2 As UInt16
    Protected pvt_RSV_TXH_PA As UInt16
    Protected pvt_TXH_PA_FB As UInt16
    Protected pvt_TXH_PA_BIASR As UInt16
    Protected pvt_TXH_PA_CASCCAP As UInt16
    Protected pvt_TXH_PA_BG As UInt16
    Protected pvt_TXH_PA_CASCBIAS As UInt16
    Protected pvt_TXH_PA_BIAS As UInt16
    Protected pvt_RSV_TXH_DRV As UInt16
    Protected pvt_TXH_DA_INPUTRTUNE As UInt16
    Protected pvt_TXH_DA_INTERCTUNE As UInt16
    Protected pvt_TXH_DA_INPUTCTUNE As UInt16
    Protected pvt_TXH_DA_PT As UInt16
    Protected pvt_TXH_DA_CASCBIAS As UInt16
    Protected pvt_TXH_DA_BIAS As UInt16
    Protected pvt_RSV_TXH_PS_VGA As UInt16
    Protected pvt_TXH_GAIN_CORR As UInt16
    Protected pvt_TXH_PHASE_CORR As UInt16
    Protected pvt_TXH_PS_CORR As UInt16
    Protected pvt_TXH_PS_PT As UInt16
    Protected pvt_TXH_PS_BIAS As UInt16
    Protected pvt_TXH_VGA2_PT As UInt16
    Protected pvt_TXH_VGA2_BIAS As UInt16
    Protected pvt_TXH_VGA1_PT As UInt16
    Protected pvt_TXH_VGA1_BIAS As UInt16
    Protected pvt_RSV_TXH_SPARE1 As UInt16
    Protected pvt_RSV_TXH_SPARE2 As UInt16
    Protected pvt_RSV_PDETH As UInt16
    Protected pvt_PDETH_ATEST As UInt16
    Protected pvt_PDETH_RANGE As UInt16
    Protected pvt_PDETH_AMPEN As UInt16
    Protected pvt_SW_BIAS_H As UInt16
    ''' <summary>
    ''' These are per-channel triplets PHASE_CTRL_n, GAIN_CTRL_n and VGA_LUT_VALUE_n for n = 1..4,
    ''' RXV first and then TXV, 24 fields. VGA_LUT_VALUE_n is UInt16 while TxGainLut and RxGainLut
    ''' hold UInt32, so copying a LUT entry here needs an explicit narrowing conversion.
    ''' </summary>
    Protected pvt_RXV_PHASE_CTRL_1 As UInt16
    Protected pvt_RXV_GAIN_CTRL_1 As UInt16
    Protected pvt_RXV_VGA_LUT_VALUE_1 As UInt16
    Protected pvt_RXV_PHASE_CTRL_2 As UInt16
    Protected pvt_RXV_GAIN_CTRL_2 As UInt16
    Protected pvt_RXV_VGA_LUT_VALUE_2 As UInt16
    Protected pvt_RXV_PHASE_CTRL_3 As UInt16
    Protected pvt_RXV_GAIN_CTRL_3 As UInt16
    Protected pvt_RXV_VGA_LUT_VALUE_3 As UInt16
    Protected pvt_RXV_PHASE_CTRL_4 As UInt16
    Protected pvt_RXV_GAIN_CTRL_4 As UInt16
    Protected pvt_RXV_VGA_LUT_VALUE_4 As UInt16
    Protected pvt_TXV_PHASE_CTRL_1 As UInt16
    Protected pvt_TXV_GAIN_CTRL_1 As UInt16
    Protected pvt_TXV_VGA_LUT_VALUE_1 As UInt16
    Protected pvt_TXV_PHASE_CTRL_2 As UInt16
    Protected pvt_TXV_GAIN_CTRL_2 As UInt16
    Protected pvt_TXV_VGA_LUT_VALUE_2 As UInt16
    Protected pvt_TXV_PHASE_CTRL_3 As UInt16
    Protected pvt_TXV_GAIN_CTRL_3 As UInt16
    Protected pvt_TXV_VGA_LUT_VALUE_3 As UInt16
    Protected pvt_TXV_PHASE_CTRL_4 As UInt16
    Protected pvt_TXV_GAIN_CTRL_4 As UInt16
    Protected pvt_TXV_VGA_LUT_VALUE_4 As UInt16
    ''' <summary>
    ''' Each bias group pairs RSV_..._BIAS_n, ..._GAIN_MODE_n and ..._CH_BIAS_n with the same n. A
    ''' name built from a side and n finds a field only where that exact name is declared; otherwise
    ''' GetField returns Nothing.
    ''' </summary>
    Protected pvt_RSV_RXV_BIAS_1 As UInt16
    Protected pvt_RXV_GAIN_MODE_1 As UInt16
    Protected pvt_RXV_CH_BIAS_1 As UInt16
    Protected pvt_RSV_RXV_BIAS_2 As UInt16
    Protected pvt_RXV_GAIN_MODE_2 As UInt16
    Protected pvt_RXV_CH_BIAS_2 As UInt16
    Protected pvt_RSV_RXV_BIAS_3 As UInt16
    Protected pvt_RXV_GAIN_MODE_3 As UInt16
    Protected pvt_RXV_CH_BIAS_3 As UInt16
    Protected pvt_RSV_RXV_BIAS_4 As UInt16
    Protected pvt_RXV_GAIN_MODE_4 As UInt16
    Protected pvt_RXV_CH_BIAS_4 As UInt16
    Protected pvt_RSV_TXV_BIAS_1 As UInt16
    Protected pvt_TXV_GAIN_MODE_1 As UInt16
    Protected pvt_TXV_CH_BIAS_1 As UInt16
    Protected pvt_RSV_TXV_BIAS_2 As UInt16
    Protected pvt_RSV_RXH_BIAS_3 As UInt16
    Protected pvt_RXH_GAIN_MODE_3 As UInt16
    Protected pvt_RXH_CH_BIAS_3 As UInt16
    Protected pvt_RSV_RXH_BIAS_4 As UInt16
    Protected pvt_RXH_GAIN_MODE_4 As UInt16
    Protected pvt_RXH_CH_BIAS_4 As UInt16
    Protected pvt_RSV_TXH_BIAS_1 As UInt16
    Protected pvt_TXH_GAIN_MODE_1 As UInt16
    Protected pvt_TXH_CH_BIAS_1 As UInt16
    Protected pvt_RSV_TXH_BIAS_2 As UInt16
    Protected pvt_TXH_GAIN_MODE_2 As UInt16
    Protected pvt_TXH_CH_BIAS_2 As UInt16
    Protected pvt_RSV_TXH_BIAS_3 As UInt16
    Protected pvt_TXH_GAIN_MODE_3 As UInt16
    Protected pvt_TXH_CH_BIAS_3 As UInt16
    Protected pvt_RSV_TXH_BIAS_4 As UInt16
    Protected pvt_TXH_GAIN_MODE_4 As UInt16
    Protected pvt_TXH_CH_BIAS_4 As UInt16
    ''' <summary>
    ''' From here, each n in 1..32 has three fields: RSV_DATA_ADC_n, ADC_DONE_n and ADC_VALUE_n, 96
    ''' in all. Because n spans the same 1..32 as CHAN1..CHAN32, a channel code can build a name
    ''' directly. For example, CHAN5 gives "pvt_ADC_VALUE_5".
    ''' </summary>
    Protected pvt_RSV_DATA_ADC_1 As UInt16
    Protected pvt_ADC_DONE_1 As UInt16
    Protected pvt_ADC_VALUE_1 As UInt16
    Protected pvt_RSV_DATA_ADC_2 As UInt16
    Protected pvt_ADC_DONE_2 As UInt16
    Protected pvt_ADC_VALUE_2 As UInt16
    Protected pvt_RSV_DATA_ADC_3 As UInt16
    Protected pvt_ADC_DONE_3 As UInt16
    Protected pvt_ADC_VALUE_3 As UInt16
    Protected pvt_RSV_DATA_ADC_4 As UInt16
    Protected pvt_ADC_DONE_4 As UInt16
    Protected pvt_ADC_VALUE_4 As UInt16
    Protected pvt_RSV_DATA_ADC_5 As UInt16
    Protected pvt_ADC_DONE_5 As UInt16
    Protected pvt_ADC_VALUE_5 As UInt16
    Protected pvt_RSV_DATA_ADC_6 As UInt16
    Protected pvt_ADC_DONE_6 As UInt16
    Protected pvt_ADC_VALUE_6 As UInt16
    Protected pvt_RSV_DATA_ADC_7 As UInt16
    Protected pvt_ADC_DONE_7 As UInt16
    Protected pvt_ADC_VALUE_7 As UInt16
    Protected pvt_RSV_DATA_ADC_8 As UInt16
    Protected pvt_ADC_DONE_8 As UInt16
    Protected pvt_ADC_VALUE_8 As UInt16
    Protected pvt_RSV_DATA_ADC_9 As UInt16
    Protected pvt_ADC_DONE_9 As UInt16
    Protected pvt_ADC_VALUE_9 As UInt16
    Protected pvt_RSV_DATA_ADC_10 As UInt16
    Protected pvt_ADC_DONE_10 As UInt16
    Protected pvt_ADC_VALUE_10 As UInt16
    Protected pvt_RSV_DATA_ADC_11 As UInt16
    Protected pvt_ADC_DONE_11 As UInt16
    Protected pvt_ADC_VALUE_11 As UInt16
    Protected pvt_RSV_DATA_ADC_12 As UInt16
    Protected pvt_ADC_DONE_12 As UInt16
    Protected pvt_ADC_VALUE_12 As UInt16
    Protected pvt_RSV_DATA_ADC_13 As UInt16
    Protected pvt_ADC_DONE_13 As UInt16
    Protected pvt_ADC_VALUE_13 As UInt16
    Protected pvt_RSV_DATA_ADC_14 As UInt16
    Protected pvt_ADC_DONE_14 As UInt16
    Protected pvt_ADC_VALUE_14 As UInt16
    Protected pvt_RSV_DATA_ADC_15 As UInt16
    Protected pvt_ADC_DONE_15 As UInt16
    Protected pvt_ADC_VALUE_15 As UInt16
    Protected pvt_RSV_DATA_ADC_16 As UInt16
    Protected pvt_ADC_DONE_16 As UInt16
    Protected pvt_ADC_VALUE_16 As UInt16
    Protected pvt_RSV_DATA_ADC_17 As UInt16
    Protected pvt_ADC_DONE_17 As UInt16
    Protected pvt_ADC_VALUE_17 As UInt16
    Protected pvt_RSV_DATA_ADC_18 As UInt16
    Protected pvt_ADC_DONE_18 As UInt16
    Protected pvt_ADC_VALUE_18 As UInt16
    Protected pvt_RSV_DATA_ADC_19 As UInt16
    Protected pvt_ADC_DONE_19 As UInt16
    Protected pvt_ADC_VALUE_19 As UInt16
    Protected pvt_RSV_DATA_ADC_20 As UInt16
    Protected pvt_ADC_DONE_20 As UInt16
    Protected pvt_ADC_VALUE_20 As UInt16
    Protected pvt_RSV_DATA_ADC_21 As UInt16
    Protected pvt_ADC_DONE_21 As UInt16
    Protected pvt_ADC_VALUE_21 As UInt16
    Protected pvt_RSV_DATA_ADC_22 As UInt16
    Protected pvt_ADC_DONE_22 As UInt16
    Protected pvt_ADC_VALUE_22 As UInt16
    Protected pvt_RSV_DATA_ADC_23 As UInt16
    Protected pvt_ADC_DONE_23 As UInt16
    Protected pvt_ADC_VALUE_23 As UInt16
    Protected pvt_RSV_DATA_ADC_24 As UInt16
    Protected pvt_ADC_DONE_24 As UInt16
    Protected pvt_ADC_VALUE_24 As UInt16
    Protected pvt_RSV_DATA_ADC_25 As UInt16
    Protected pvt_ADC_DONE_25 As UInt16
    Protected pvt_ADC_VALUE_25 As UInt16
    Protected pvt_RSV_DATA_ADC_26 As UInt16
    Protected pvt_ADC_DONE_26 As UInt16
    Protected pvt_ADC_VALUE_26 As UInt16
    Protected pvt_RSV_DATA_ADC_27 As UInt16
    Protected pvt_ADC_DONE_27 As UInt16
    Protected pvt_ADC_VALUE_27 As UInt16
    Protected pvt_RSV_DATA_ADC_28 As UInt16
    Protected pvt_ADC_DONE_28 As UInt16
    Protected pvt_ADC_VALUE_28 As UInt16
    Protected pvt_RSV_DATA_ADC_29 As UInt16
    Protected pvt_ADC_DONE_29 As UInt16
    Protected pvt_ADC_VALUE_29 As UInt16
    Protected pvt_RSV_DATA_ADC_30 As UInt16
    Protected pvt_ADC_DONE_30 As UInt16
    Protected pvt_ADC_VALUE_30 As UInt16
    Protected pvt_RSV_DATA_ADC_31 As UInt16
    Protected pvt_ADC_DONE_31 As UInt16
    Protected pvt_ADC_VALUE_31 As UInt16
    Protected pvt_RSV_DATA_ADC_32 As UInt16
    Protected pvt_ADC_DONE_32 As UInt16
    ''' <summary>
    ''' ADC_VALUE_32 ends the shadow set. A loop over the ADC triplets stops at 32, the same top
    ''' value as CHAN32.
    ''' </summary>
    Protected pvt_ADC_VALUE_32 As UInt16
#End Region
#Region "F5268 SCH_TAT_CTRL ENUM VALUES"
#End Region
#Region "F5268 PDET_BIASCTRL ENUM VALUES"
#End Region
#Region "F5268 ID_CLASS ENUM VALUES"
#End Region
#Region "F5268 ID_FREQ ENUM VALUES"
#End Region
#Region "F5268 BASE_REV ENUM VALUES"
#End Region
#Region "F5268 METAL_REV ENUM VALUES"
#End Region
#Region "F5268 SPARE2 ENUM VALUES"
#End Region
#Region "F5268 BIST ENUM VALUES"
#End Region
#Region "F5268 SRAM_CRC ENUM VALUES"
#End Region
#Region "F5268 CRC_RESULT ENUM VALUES"
#End Region
#Region "F5268 RTSENSE_H4 ENUM VALUES"
#End Region

#Region "F5268 RTSENSE_V4 ENUM VALUES"
#End Region
#Region "F5268 PDREF_H4 ENUM VALUES"
#End Region
#Region "F5268 PDREF_V4 ENUM VALUES"
#End Region
#Region "F5268 PD_H4 ENUM VALUES"
#End Region
#Region "F5268 PD_V4 ENUM VALUES"
#End Region


#Region "F5268 IDC_TEST ENUM VALUES"
#End Region
#Region "F5268 PD_DIFF_MODE ENUM VALUES"
#End Region
#Region "F5268 OSC_FREQ ENUM VALUES"
#End Region
#Region "F5268 OSC_EN ENUM VALUES"
#End Region
#Region "F5268 AOUT_SEL ENUM VALUES"
#End Region
#Region "F5268 AOUT_EN ENUM VALUES"
#End Region
#Region "F5268 LSB_SEL ENUM VALUES"
#End Region
#Region "F5268 CHOPPER_EN ENUM VALUES"
#End Region
#Region "F5268 X2 ENUM VALUES"
#End Region
#Region "F5268 ADC_START ENUM VALUES"
#End Region
#Region "F5268 CLK_HIGH ENUM VALUES"
#End Region
#Region "F5268 CLK_LOW ENUM VALUES"
#End Region
#Region "F5268 OTP_WR_BIT ENUM VALUES"
#End Region
#Region "F5268 OTP_PROG ENUM VALUES"
#End Region
#Region "F5268 OTP_POR ENUM VALUES"
#End Region
#Region "F5268 OTP_CUR ENUM VALUES"
#End Region
#Region "F5268 OTP_READ ENUM VALUES"
#Region "SRAM SHADOW -- BIM VALUES IN CBUT THAT WE REPLICATE"
#Region "F5268 TXV_DA_INPUTRTUNE ENUM VALUES"
#End Region
#Region "F5268 TXV_DA_INTERCTUNE ENUM VALUES"
#End Region
#Region "F5268 TXV_DA_INPUTCTUNE ENUM VALUES"
#End Region
#End Region
#End Region
#Region "F5268 PDETV_AMPEN ENUM VALUES"
#End Region
#Region "F5268 PDETV_RANGE ENUM VALUES"
#End Region
#Region "F5268 PDETV_ATEST ENUM VALUES"
#End Region
#Region "F5268 PDETH_AMPEN ENUM VALUES"
#End Region
#Region "F5268 PDETH_RANGE ENUM VALUES"
#End Region
#Region "F5268 PDETH_ATEST ENUM VALUES"
#End Region
#Region "F5268 RXV_PHASE_CORR ENUM VALUES"
#End Region
#Region "F5268 RXV_GAIN_CORR ENUM VALUES"
#End Region
#Region "F5268 RXV_PS_CORR ENUM VALUES"
#End Region
#Region "F5268 TXV_PHASE_CORR ENUM VALUES"
#End Region
#Region "F5268 TXV_GAIN_CORR ENUM VALUES"
#End Region
#Region "F5268 TXV_PS_CORR ENUM VALUES"
#End Region
#Region "F5268 RXV_VGA_LUT1 ENUM VALUES"
#End Region
#Region "F5268 RXV_VGA_LUT2 ENUM VALUES"
#End Region
#Region "F5268 RXV_VGA_LUT3 ENUM VALUES"
#End Region
#Region "F5268 RXV_VGA_LUT4 ENUM VALUES"
#End Region
#Region "F5268 TXV_VGA_LUT1 ENUM VALUES"
#End Region
#Region "F5268 TXV_VGA_LUT2 ENUM VALUES"
#End Region
#Region "F5268 TXV_VGA_LUT3 ENUM VALUES"
#End Region
#Region "F5268 TXV_VGA_LUT4 ENUM VALUES"
#End Region
#Region "F5268 TXV_CH_BIAS_4 ENUM VALUES"
#End Region
#Region "F5268 RXH_VGA_LUT1 ENUM VALUES"
#Region "F5268 RXH_VGA_LUT4 ENUM VALUES"
#End Region
#End Region
#Region "F5268 TXH_VGA_LUT1 ENUM VALUES"
#Region "F5268 TXH_VGA_LUT4 ENUM VALUES"
#End Region
#End Region
#Region "F5268 TXH_RMS_AMP_CH1 ENUM VALUES"
#End Region
#Region "F5268 TXH_RMS_AMP_CH3 ENUM VALUES"
#End Region
#Region "F5268 TXH_RMS_AMP_CH4 ENUM VALUES"
#End Region
#Region "F5268 DATA_ADC1 ENUM VALUES"
#End Region
#Region "F5268 DATA_ADC2 ENUM VALUES"
#End Region
#Region "F5268 DATA_ADC3 ENUM VALUES"
#End Region
#Region "F5268 DATA_ADC4 ENUM VALUES"
#End Region
#Region "F5268 DATA_ADC5 ENUM VALUES"
#End Region
#Region "F5268 DATA_ADC6 ENUM VALUES"
#End Region
#Region "F5268 DATA_ADC7 ENUM VALUES"
#End Region
#Region "F5268 DATA_ADC8 ENUM VALUES"
#End Region
#Region "F5268 DATA_ADC9 ENUM VALUES"
#End Region
#Region "F5268 DATA_ADC10 ENUM VALUES"
#End Region
#Region "F5268 DATA_ADC11 ENUM VALUES"
#End Region
#Region "F5268 DATA_ADC12 ENUM VALUES"
#End Region
#Region "F5268 DATA_ADC13 ENUM VALUES"
#End Region
#Region "F5268 DATA_ADC14 ENUM VALUES"
#End Region
#Region "F5268 DATA_ADC15 ENUM VALUES"
#End Region
#Region "F5268 DATA_ADC16 ENUM VALUES"
#End Region
#Region "F5268 DATA_ADC17 ENUM VALUES"
#End Region
#Region "F5268 DATA_ADC18 ENUM VALUES"
#End Region
#Region "F5268 DATA_ADC19 ENUM VALUES"
#End Region
#Region "F5268 DATA_ADC20 ENUM VALUES"
#End Region
#Region "F5268 DATA_ADC21 ENUM VALUES"
#End Region
#Region "F5268 DATA_ADC22 ENUM VALUES"
#End Region
#Region "F5268 DATA_ADC23 ENUM VALUES"
#End Region
#Region "F5268 DATA_ADC24 ENUM VALUES"
#End Region
#Region "F5268 DATA_ADC25 ENUM VALUES"
#End Region
#Region "F5268 DATA_ADC26 ENUM VALUES"
#End Region
#Region "F5268 DATA_ADC27 ENUM VALUES"
#End Region
#Region "F5268 DATA_ADC28 ENUM VALUES"
#End Region
#Region "F5268 DATA_ADC29 ENUM VALUES"
#End Region
#Region "F5268 DATA_ADC30 ENUM VALUES"
#End Region
#Region "F5268 DATA_ADC31 ENUM VALUES"
#End Region
#Region "F5268 DATA_ADC32 ENUM VALUES"
#End Region
#Region "F5268 DATA_ADC33 ENUM VALUES"
#End Region
#Region "F5268 DATA_ADC34 ENUM VALUES"
#End Region
#Region "F5268 DATA_ADC35 ENUM VALUES"
#End Region
#Region "F5268 DATA_ADC36 ENUM VALUES"
#End Region
#Region "F5268 DATA_ADC37 ENUM VALUES"
#End Region
#Region "F5268 DATA_ADC38 ENUM VALUES"
#End Region
#Region "F5268 DATA_ADC39 ENUM VALUES"
#End Region
#Region "F5268 DATA_ADC40 ENUM VALUES"
#End Region
#Region "F5268 DATA_ADC41 ENUM VALUES"
#End Region
#Region "F5268 DATA_ADC42 ENUM VALUES"
#End Region
#Region "F5268 DATA_ADC43 ENUM VALUES"
#End Region
#Region "F5268 DATA_ADC44 ENUM VALUES"
#End Region
#Region "F5268 DATA_ADC45 ENUM VALUES"
#End Region
#Region "F5268 DATA_ADC46 ENUM VALUES"
#End Region
#Region "F5268 DATA_ADC47 ENUM VALUES"
#End Region
#Region "F5268 DATA_ADC48 ENUM VALUES"
#End Region
#Region "F5268 DATA_ADC49 ENUM VALUES"
#End Region
#Region "F5268 DATA_ADC50 ENUM VALUES"
#End Region
#Region "F5268 DATA_ADC51 ENUM VALUES"
#End Region
#Region "F5268 DATA_ADC52 ENUM VALUES"
#End Region
#Region "F5268 DATA_ADC53 ENUM VALUES"
#End Region
#Region "F5268 DATA_ADC54 ENUM VALUES"
#End Region
#Region "F5268 DATA_ADC55 ENUM VALUES"
#End Region
#Region "F5268 DATA_ADC56 ENUM VALUES"
#End Region
#Region "F5268 DATA_ADC57 ENUM VALUES"
#End Region
#Region "F5268 DATA_ADC58 ENUM VALUES"
#End Region
#Region "F5268 DATA_ADC59 ENUM VALUES"
#End Region
#Region "F5268 DATA_ADC60 ENUM VALUES"
#End Region
#Region "F5268 DATA_ADC61 ENUM VALUES"
#End Region
#Region "F5268 DATA_ADC62 ENUM VALUES"
#End Region
#Region "F5268 DATA_ADC63 ENUM VALUES"
#End Region
#Region "F5268 DATA_ADC64 ENUM VALUES"
#End Region

#Disable Warning BC42301 ' XML comment block must be immediately preceded by a valid language element
    ' <remarks>Configure a small delay whenever CS is deasserted. Empirically measured value for erie board</remarks>
#Enable Warning BC42301 ' XML comment block must be immediately preceded by a valid language element

#Region "PROPERTY CHANGE EVENT DECLARATIONS"
    ' Add sub routine handles for the declared event

#End Region
End Class
