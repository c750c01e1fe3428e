Partial Public Class F5xx8

    ' Each Read_<REGISTER> reads its register from the chip, clears the bits outside
    ' REG_<REGISTER>_READ_COMP_MASK and unpacks the rest into the cached pvt_ fields, using the
    ' bit layout its Write_<REGISTER> packs. The properties raise NotifyPropertyRead themselves,
    ' so these subs raise nothing. A derived device overrides the ones whose layout differs.

#Region "Reg_ADC_CLK_CTRL"
    ''' <summary>
    ''' Reads REG_ADC_CLK_CTRL and unpacks it into the cached fields, using the bit layout of
    ''' Write_ADC_CLK_CTRL.
    ''' </summary>
    Public Overridable Sub Read_ADC_CLK_CTRL()
        ' Every member this sub uses is found by name at run time on meType, always with the same
        ' flags: public and non-public instance members, with names matched without regard to
        ' case. A renamed address property, mask property or pvt_ field still compiles. The
        ' mismatch only shows when this sub runs, as an exception at the first use of the lookup
        ' that found nothing.
        Dim PI As Reflection.PropertyInfo

        ' PropertyInfo.GetValue returns an Object, and the assignment narrows it to this Byte
        ' implicitly. That compiles only with Option Strict Off, and a stored address above 255
        ' would throw OverflowException on the assignment.
        Dim reg_ADC_CLK_CTRL_Addr As Byte
        Dim reg_ADC_CLK_CTRL_ReadCompMask As UInt32

        ' Holding the word as UInt32 keeps the And, << and >> below unsigned. The shifted width
        ' masks are at most 16 bits wide here, so no shift moves a set bit out of the word or into
        ' a sign bit.
        Dim value As UInt32

        'REG_ADC_CLK_CTRL_ADDR
        PI = meType.GetProperty("REG_ADC_CLK_CTRL_ADDR", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        ' GetProperty returns Nothing when no property matches, and this GetValue call then throws
        ' NullReferenceException. That happens before ReadRegister, so a missing address property
        ' stops the sub without any chip access and with the cache unchanged.
        reg_ADC_CLK_CTRL_Addr = PI.GetValue(Me)

        'REG_ADC_CLK_CTRL_READ_COMP_MASK
        PI = meType.GetProperty("REG_ADC_CLK_CTRL_READ_COMP_MASK", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        ' Every bit this mask holds at zero comes out as zero in the field that owns it, whatever
        ' the chip returns there. The mask is the only filter between the chip word and the cache.
        reg_ADC_CLK_CTRL_ReadCompMask = PI.GetValue(Me)

        ' GetField returns Nothing for a name it cannot find rather than throwing. The failure
        ' then appears only at that field's SetValue, after the register has been read and after
        ' the fields set before it have already changed, so the cache can be left partly updated.
        Dim RSV_ADC_CLK_CTRL As Reflection.FieldInfo = meType.GetField("pvt_RSV_ADC_CLK_CTRL", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim ADC_AVG As Reflection.FieldInfo = meType.GetField("pvt_ADC_AVG", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim BASE_CLK_CTRL As Reflection.FieldInfo = meType.GetField("pvt_BASE_CLK_CTRL", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim ADC_CLK_HIGH As Reflection.FieldInfo = meType.GetField("pvt_ADC_CLK_HIGH", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim ADC_CLK_LOW As Reflection.FieldInfo = meType.GetField("pvt_ADC_CLK_LOW", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)

        ' This is the only chip access in the sub. The mask is applied once, here, so every
        ' extraction below works on the same masked word from the same read.
        value = ReadRegister(reg_ADC_CLK_CTRL_Addr, 255) And reg_ADC_CLK_CTRL_ReadCompMask

        ' Each field is (value And (width << shift)) >> shift: keep the field's bits, then move
        ' them down to bit 0. A masked word of &H3A5C gives RSV_ADC_CLK_CTRL 0, ADC_AVG 3 (bits
        ' 14..12 = 011), BASE_CLK_CTRL 10, ADC_CLK_HIGH 5 and ADC_CLK_LOW 12. The result never
        ' exceeds its width mask, so CUShort cannot overflow.
        RSV_ADC_CLK_CTRL.SetValue(Me, CUShort((value And (&H1UI << 15)) >> 15))
        ' SetValue writes the backing field directly, not the property, so any checks or
        ' notifications inside a property setter do not run for values loaded by this sub.
        ADC_AVG.SetValue(Me, CUShort((value And (&H7UI << 12)) >> 12))
        BASE_CLK_CTRL.SetValue(Me, CUShort((value And (&HFUI << 8)) >> 8))
        ADC_CLK_HIGH.SetValue(Me, CUShort((value And (&HFUI << 4)) >> 4))
        ' A shift of 0 leaves the value as it is; the low nibble is simply masked with &HF and
        ' stored, giving 0 to 15.
        ADC_CLK_LOW.SetValue(Me, CUShort((value And (&HFUI << 0)) >> 0))

    End Sub
#End Region

#Region "Reg_ADC_CTRL"
    ''' <summary>
    ''' Reads REG_ADC_CTRL and unpacks it into the cached fields, using the bit layout of
    ''' Write_ADC_CTRL.
    ''' </summary>
    Public Overridable Sub Read_ADC_CTRL()
        ' Same shape as Read_ADC_CLK_CTRL: two property lookups, a batch of field lookups, one
        ' masked read, then one extraction per field, working from the top bit down.
        Dim PI As Reflection.PropertyInfo

        Dim reg_ADC_CTRL_Addr As Byte
        Dim reg_ADC_CTRL_ReadCompMask As UInt32

        Dim value As UInt32

        'REG_ADC_CTRL_ADDR
        PI = meType.GetProperty("REG_ADC_CTRL_ADDR", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        ' A missing REG_ADC_CTRL_ADDR makes this GetValue throw NullReferenceException before the
        ' register is read, so no field is touched.
        reg_ADC_CTRL_Addr = PI.GetValue(Me)

        'REG_ADC_CTRL_READ_COMP_MASK
        PI = meType.GetProperty("REG_ADC_CTRL_READ_COMP_MASK", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        ' The mask decides which chip bits can reach the fields below; a bit it clears is cached
        ' as 0 in whichever field owns it.
        reg_ADC_CTRL_ReadCompMask = PI.GetValue(Me)

        ' Eleven fields are looked up. Their widths of 2, 3, 1, 2, 1, 2, 1, 1, 1, 1 and 1 add up
        ' to sixteen, so each bit of the word lands in exactly one field and no two fields
        ' overlap.
        Dim RSV_ADC_CTRL As Reflection.FieldInfo = meType.GetField("pvt_RSV_ADC_CTRL", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim IDC_TEST As Reflection.FieldInfo = meType.GetField("pvt_IDC_TEST", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim PD_DIFF_MODE As Reflection.FieldInfo = meType.GetField("pvt_PD_DIFF_MODE", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim OSC_FREQ As Reflection.FieldInfo = meType.GetField("pvt_OSC_FREQ", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim OSC_EN As Reflection.FieldInfo = meType.GetField("pvt_OSC_EN", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim AOUT_SEL As Reflection.FieldInfo = meType.GetField("pvt_AOUT_SEL", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim AOUT_EN As Reflection.FieldInfo = meType.GetField("pvt_AOUT_EN", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim LSB_SEL As Reflection.FieldInfo = meType.GetField("pvt_LSB_SEL", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim CHOPPER_EN As Reflection.FieldInfo = meType.GetField("pvt_CHOPPER_EN", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim ADC_I_X2 As Reflection.FieldInfo = meType.GetField("pvt_ADC_I_X2", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim ADC_START As Reflection.FieldInfo = meType.GetField("pvt_ADC_START", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)

        ' All eleven fields are cut from this single masked read, so they describe the register at
        ' one moment rather than across several bus transfers.
        value = ReadRegister(reg_ADC_CTRL_Addr, 255) And reg_ADC_CTRL_ReadCompMask

        ' Worked through for a masked word of &H9AC5: RSV_ADC_CTRL 2 (bits 15..14 = 10), IDC_TEST
        ' 3 (bits 13..11 = 011), PD_DIFF_MODE 0, OSC_FREQ 2, OSC_EN 1, AOUT_SEL 2, AOUT_EN 0,
        ' LSB_SEL 0, CHOPPER_EN 1, ADC_I_X2 0 and ADC_START 1.
        RSV_ADC_CTRL.SetValue(Me, CUShort((value And (&H3UI << 14)) >> 14))
        IDC_TEST.SetValue(Me, CUShort((value And (&H7UI << 11)) >> 11))
        PD_DIFF_MODE.SetValue(Me, CUShort((value And (&H1UI << 10)) >> 10))
        ' OSC_FREQ is two bits, 9..8, so the cached value is 0 to 3.
        OSC_FREQ.SetValue(Me, CUShort((value And (&H3UI << 8)) >> 8))
        OSC_EN.SetValue(Me, CUShort((value And (&H1UI << 7)) >> 7))
        ' AOUT_SEL is also two bits wide, 6..5, so after the shift by 5 it takes values 0 to 3.
        AOUT_SEL.SetValue(Me, CUShort((value And (&H3UI << 5)) >> 5))
        AOUT_EN.SetValue(Me, CUShort((value And (&H1UI << 4)) >> 4))
        LSB_SEL.SetValue(Me, CUShort((value And (&H1UI << 3)) >> 3))
        CHOPPER_EN.SetValue(Me, CUShort((value And (&H1UI << 2)) >> 2))
        ADC_I_X2.SetValue(Me, CUShort((value And (&H1UI << 1)) >> 1))
        ' ADC_START is cached as bit 0 exactly as read. The cached copy changes only when this sub
        ' or another writer of the field runs again.
        ADC_START.SetValue(Me, CUShort((value And (&H1UI << 0)) >> 0))

    End Sub
#End Region

#Region "Reg_ADC_SEL1"
    ''' <summary>
    ''' Reads REG_ADC_SEL1 and unpacks it into the cached fields, using the bit layout of
    ''' Write_ADC_SEL1.
    ''' </summary>
    Public Overridable Sub Read_ADC_SEL1()
        ' As in the other Read_ subs, the sub holds no constants for this register. Address, mask
        ' and every field are reached through lookups by name.
        Dim PI As Reflection.PropertyInfo

        Dim reg_ADC_SEL1_Addr As Byte
        Dim reg_ADC_SEL1_ReadCompMask As UInt32

        Dim value As UInt32

        'REG_ADC_SEL1_ADDR
        PI = meType.GetProperty("REG_ADC_SEL1_ADDR", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        ' If REG_ADC_SEL1_ADDR cannot be found, PI is Nothing and this line throws
        ' NullReferenceException before any read.
        reg_ADC_SEL1_Addr = PI.GetValue(Me)

        'REG_ADC_SEL1_READ_COMP_MASK
        PI = meType.GetProperty("REG_ADC_SEL1_READ_COMP_MASK", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        ' Each of the sixteen fields below is a single bit, so a zero anywhere in this mask pins
        ' the matching select to 0 in the cache.
        reg_ADC_SEL1_ReadCompMask = PI.GetValue(Me)

        ' The sixteen one-bit selects cover the whole word. EXT_7 down to EXT_1 sit in bits 15..9,
        ' TSENSE_H4 down to TSENSE_H1 in bits 8..5, TSENSE_V4 down to TSENSE_V1 in bits 4..1, and
        ' TSENSE_CORE in bit 0.
        Dim EXT_7 As Reflection.FieldInfo = meType.GetField("pvt_EXT_7", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim EXT_6 As Reflection.FieldInfo = meType.GetField("pvt_EXT_6", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim EXT_5 As Reflection.FieldInfo = meType.GetField("pvt_EXT_5", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim EXT_4 As Reflection.FieldInfo = meType.GetField("pvt_EXT_4", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim EXT_3 As Reflection.FieldInfo = meType.GetField("pvt_EXT_3", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim EXT_2 As Reflection.FieldInfo = meType.GetField("pvt_EXT_2", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim EXT_1 As Reflection.FieldInfo = meType.GetField("pvt_EXT_1", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim TSENSE_H4 As Reflection.FieldInfo = meType.GetField("pvt_TSENSE_H4", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim TSENSE_H3 As Reflection.FieldInfo = meType.GetField("pvt_TSENSE_H3", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim TSENSE_H2 As Reflection.FieldInfo = meType.GetField("pvt_TSENSE_H2", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim TSENSE_H1 As Reflection.FieldInfo = meType.GetField("pvt_TSENSE_H1", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim TSENSE_V4 As Reflection.FieldInfo = meType.GetField("pvt_TSENSE_V4", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim TSENSE_V3 As Reflection.FieldInfo = meType.GetField("pvt_TSENSE_V3", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim TSENSE_V2 As Reflection.FieldInfo = meType.GetField("pvt_TSENSE_V2", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim TSENSE_V1 As Reflection.FieldInfo = meType.GetField("pvt_TSENSE_V1", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim TSENSE_CORE As Reflection.FieldInfo = meType.GetField("pvt_TSENSE_CORE", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)

        ' One read fills all sixteen selects, so they always come from the same chip word.
        value = ReadRegister(reg_ADC_SEL1_Addr, 255) And reg_ADC_SEL1_ReadCompMask

        ' With a width of one bit, the extraction just tests a single bit and stores 0 or 1. For a
        ' masked word of &H8201, EXT_7 (bit 15), EXT_1 (bit 9) and TSENSE_CORE (bit 0) become 1,
        ' and the other thirteen selects become 0.
        EXT_7.SetValue(Me, CUShort((value And (&H1UI << 15)) >> 15))
        EXT_6.SetValue(Me, CUShort((value And (&H1UI << 14)) >> 14))
        EXT_5.SetValue(Me, CUShort((value And (&H1UI << 13)) >> 13))
        EXT_4.SetValue(Me, CUShort((value And (&H1UI << 12)) >> 12))
        EXT_3.SetValue(Me, CUShort((value And (&H1UI << 11)) >> 11))
        EXT_2.SetValue(Me, CUShort((value And (&H1UI << 10)) >> 10))
        EXT_1.SetValue(Me, CUShort((value And (&H1UI << 9)) >> 9))
        ' The TSENSE group starts here at bit 8, directly below EXT_1, and runs down to bit 0 with
        ' no gap.
        TSENSE_H4.SetValue(Me, CUShort((value And (&H1UI << 8)) >> 8))
        TSENSE_H3.SetValue(Me, CUShort((value And (&H1UI << 7)) >> 7))
        TSENSE_H2.SetValue(Me, CUShort((value And (&H1UI << 6)) >> 6))
        TSENSE_H1.SetValue(Me, CUShort((value And (&H1UI << 5)) >> 5))
        TSENSE_V4.SetValue(Me, CUShort((value And (&H1UI << 4)) >> 4))
        TSENSE_V3.SetValue(Me, CUShort((value And (&H1UI << 3)) >> 3))
        TSENSE_V2.SetValue(Me, CUShort((value And (&H1UI << 2)) >> 2))
        TSENSE_V1.SetValue(Me, CUShort((value And (&H1UI << 1)) >> 1))
        TSENSE_CORE.SetValue(Me, CUShort((value And (&H1UI << 0)) >> 0))

    End Sub
#End Region

#Region "Reg_ADC_SEL2"
    ''' <summary>
    ''' Reads REG_ADC_SEL2 and unpacks it into the cached fields, using the bit layout of
    ''' Write_ADC_SEL2.
    ''' </summary>
    Public Overridable Sub Read_ADC_SEL2()
        ' Same shape as Read_ADC_SEL1: sixteen single-bit fields, one per bit of the word, filled
        ' from one read.
        Dim PI As Reflection.PropertyInfo

        Dim reg_ADC_SEL2_Addr As Byte
        Dim reg_ADC_SEL2_ReadCompMask As UInt32

        Dim value As UInt32

        'REG_ADC_SEL2_ADDR
        PI = meType.GetProperty("REG_ADC_SEL2_ADDR", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        ' A missing REG_ADC_SEL2_ADDR makes this line throw NullReferenceException before
        ' ReadRegister is reached.
        reg_ADC_SEL2_Addr = PI.GetValue(Me)

        'REG_ADC_SEL2_READ_COMP_MASK
        PI = meType.GetProperty("REG_ADC_SEL2_READ_COMP_MASK", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        ' Any bit the mask clears forces the matching PDREF_ or PD_ field to 0.
        reg_ADC_SEL2_ReadCompMask = PI.GetValue(Me)

        ' The high byte holds PDREF_H4..PDREF_V1 in bits 15..8, and the low byte holds
        ' PD_H4..PD_V1 in bits 7..0, in the same order H4, H3, H2, H1, V4, V3, V2, V1. Bit n+8 and
        ' bit n therefore name the same position in the two groups.
        Dim PDREF_H4 As Reflection.FieldInfo = meType.GetField("pvt_PDREF_H4", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim PDREF_H3 As Reflection.FieldInfo = meType.GetField("pvt_PDREF_H3", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim PDREF_H2 As Reflection.FieldInfo = meType.GetField("pvt_PDREF_H2", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim PDREF_H1 As Reflection.FieldInfo = meType.GetField("pvt_PDREF_H1", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim PDREF_V4 As Reflection.FieldInfo = meType.GetField("pvt_PDREF_V4", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim PDREF_V3 As Reflection.FieldInfo = meType.GetField("pvt_PDREF_V3", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim PDREF_V2 As Reflection.FieldInfo = meType.GetField("pvt_PDREF_V2", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim PDREF_V1 As Reflection.FieldInfo = meType.GetField("pvt_PDREF_V1", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim PD_H4 As Reflection.FieldInfo = meType.GetField("pvt_PD_H4", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim PD_H3 As Reflection.FieldInfo = meType.GetField("pvt_PD_H3", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim PD_H2 As Reflection.FieldInfo = meType.GetField("pvt_PD_H2", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim PD_H1 As Reflection.FieldInfo = meType.GetField("pvt_PD_H1", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim PD_V4 As Reflection.FieldInfo = meType.GetField("pvt_PD_V4", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim PD_V3 As Reflection.FieldInfo = meType.GetField("pvt_PD_V3", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim PD_V2 As Reflection.FieldInfo = meType.GetField("pvt_PD_V2", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim PD_V1 As Reflection.FieldInfo = meType.GetField("pvt_PD_V1", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)

        ' One masked read supplies both byte groups.
        value = ReadRegister(reg_ADC_SEL2_Addr, 255) And reg_ADC_SEL2_ReadCompMask

        ' For a masked word of &H0F30, bits 11..8 are set, so PDREF_V4, PDREF_V3, PDREF_V2 and
        ' PDREF_V1 become 1. The low byte &H30 sets bits 5 and 4, so PD_H2 and PD_H1 become 1. All
        ' other fields become 0.
        PDREF_H4.SetValue(Me, CUShort((value And (&H1UI << 15)) >> 15))
        PDREF_H3.SetValue(Me, CUShort((value And (&H1UI << 14)) >> 14))
        PDREF_H2.SetValue(Me, CUShort((value And (&H1UI << 13)) >> 13))
        PDREF_H1.SetValue(Me, CUShort((value And (&H1UI << 12)) >> 12))
        PDREF_V4.SetValue(Me, CUShort((value And (&H1UI << 11)) >> 11))
        PDREF_V3.SetValue(Me, CUShort((value And (&H1UI << 10)) >> 10))
        PDREF_V2.SetValue(Me, CUShort((value And (&H1UI << 9)) >> 9))
        PDREF_V1.SetValue(Me, CUShort((value And (&H1UI << 8)) >> 8))
        ' The PD_ group starts at bit 7, the top of the low byte, mirroring PDREF_H4 at bit 15.
        PD_H4.SetValue(Me, CUShort((value And (&H1UI << 7)) >> 7))
        PD_H3.SetValue(Me, CUShort((value And (&H1UI << 6)) >> 6))
        PD_H2.SetValue(Me, CUShort((value And (&H1UI << 5)) >> 5))
        PD_H1.SetValue(Me, CUShort((value And (&H1UI << 4)) >> 4))
        PD_V4.SetValue(Me, CUShort((value And (&H1UI << 3)) >> 3))
        PD_V3.SetValue(Me, CUShort((value And (&H1UI << 2)) >> 2))
        PD_V2.SetValue(Me, CUShort((value And (&H1UI << 1)) >> 1))
        PD_V1.SetValue(Me, CUShort((value And (&H1UI << 0)) >> 0))

    End Sub
#End Region

#Region "Reg_BIST"
    ''' <summary>
    ''' Reads REG_BIST and unpacks it into the cached fields, using the bit layout of Write_BIST.
    ''' Write_BIST packs only bits 3..0. The read-only SRAM_DONE, SRAM_ERR and RSV_BIST are taken
    ''' from the bits above them: SRAM_DONE bit 4, SRAM_ERR bit 5 and RSV_BIST bits 15..6.
    ''' </summary>
    Public Overridable Sub Read_BIST()
        ' The address and mask lookups follow the same path as the other Read_ subs; only the
        ' field list and bit layout differ.
        Dim PI As Reflection.PropertyInfo

        Dim reg_BIST_Addr As Byte
        Dim reg_BIST_ReadCompMask As UInt32

        Dim value As UInt32

        'REG_BIST_ADDR
        PI = meType.GetProperty("REG_BIST_ADDR", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        ' NullReferenceException here if REG_BIST_ADDR is missing, before the read.
        reg_BIST_Addr = PI.GetValue(Me)

        'REG_BIST_READ_COMP_MASK
        PI = meType.GetProperty("REG_BIST_READ_COMP_MASK", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        ' The status bits SRAM_DONE and SRAM_ERR reach the cache only where this mask keeps bits 4
        ' and 5. A mask bit at zero would cache them as 0 even when the chip sets them.
        reg_BIST_ReadCompMask = PI.GetValue(Me)

        ' Seven fields are looked up. RSV_BIST alone is ten bits wide and the other six are single
        ' bits, which adds up to sixteen.
        Dim RSV_BIST As Reflection.FieldInfo = meType.GetField("pvt_RSV_BIST", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim SRAM_ERR As Reflection.FieldInfo = meType.GetField("pvt_SRAM_ERR", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim SRAM_DONE As Reflection.FieldInfo = meType.GetField("pvt_SRAM_DONE", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim SRAM_SEL As Reflection.FieldInfo = meType.GetField("pvt_SRAM_SEL", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim SRAM_CRC As Reflection.FieldInfo = meType.GetField("pvt_SRAM_CRC", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim SRAM_BIST As Reflection.FieldInfo = meType.GetField("pvt_SRAM_BIST", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim SRAM_INIT As Reflection.FieldInfo = meType.GetField("pvt_SRAM_INIT", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)

        ' Status and control bits come from this one read, so one call gives a consistent snapshot
        ' of both.
        value = ReadRegister(reg_BIST_Addr, 255) And reg_BIST_ReadCompMask

        ' RSV_BIST is (value And &HFFC0) >> 6, so it ranges from 0 to 1023 and fits the UShort.
        ' For a masked word of &H0035 the fields are RSV_BIST 0, SRAM_ERR 1, SRAM_DONE 1, SRAM_SEL
        ' 0, SRAM_CRC 1, SRAM_BIST 0 and SRAM_INIT 1.
        RSV_BIST.SetValue(Me, CUShort((value And (&H3FFUI << 6)) >> 6))
        SRAM_ERR.SetValue(Me, CUShort((value And (&H1UI << 5)) >> 5))
        SRAM_DONE.SetValue(Me, CUShort((value And (&H1UI << 4)) >> 4))
        ' SRAM_SEL through SRAM_INIT are the four low bits, one bit each, so each caches as 0 or
        ' 1.
        SRAM_SEL.SetValue(Me, CUShort((value And (&H1UI << 3)) >> 3))
        SRAM_CRC.SetValue(Me, CUShort((value And (&H1UI << 2)) >> 2))
        SRAM_BIST.SetValue(Me, CUShort((value And (&H1UI << 1)) >> 1))
        SRAM_INIT.SetValue(Me, CUShort((value And (&H1UI << 0)) >> 0))

    End Sub
#End Region

#Region "Reg_CHIP_ID"
    ''' <summary>
    ''' Reads REG_CHIP_ID and unpacks it into the cached fields. CHIP_ID is read-only. Its fields
    ''' are taken in the order the register's readback list names them: ID_CLASS bits 15..12,
    ''' ID_FREQ bits 11..8, BASE_REV bits 7..4, METAL_REV bits 3..2 and VARIANTS bits 1..0.
    ''' </summary>
    Public Overridable Sub Read_CHIP_ID()
        ' The identity word is read through the same name-based lookups as every other Read_ sub;
        ' the sub involves no write counterpart.
        Dim PI As Reflection.PropertyInfo

        Dim reg_CHIP_ID_Addr As Byte
        Dim reg_CHIP_ID_ReadCompMask As UInt32

        Dim value As UInt32

        'REG_CHIP_ID_ADDR
        PI = meType.GetProperty("REG_CHIP_ID_ADDR", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        ' NullReferenceException here if REG_CHIP_ID_ADDR is missing; nothing is read in that
        ' case.
        reg_CHIP_ID_Addr = PI.GetValue(Me)

        'REG_CHIP_ID_READ_COMP_MASK
        PI = meType.GetProperty("REG_CHIP_ID_READ_COMP_MASK", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        ' The mask decides which identity bits survive. Bits it clears show as zero in ID_CLASS,
        ' ID_FREQ, BASE_REV, METAL_REV or VARIANTS.
        reg_CHIP_ID_ReadCompMask = PI.GetValue(Me)

        ' Five fields with widths 4, 4, 4, 2 and 2 cover the sixteen bits without overlap.
        Dim ID_CLASS As Reflection.FieldInfo = meType.GetField("pvt_ID_CLASS", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim ID_FREQ As Reflection.FieldInfo = meType.GetField("pvt_ID_FREQ", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim BASE_REV As Reflection.FieldInfo = meType.GetField("pvt_BASE_REV", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim METAL_REV As Reflection.FieldInfo = meType.GetField("pvt_METAL_REV", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim VARIANTS As Reflection.FieldInfo = meType.GetField("pvt_VARIANTS", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)

        ' A single read supplies all five identity fields.
        value = ReadRegister(reg_CHIP_ID_Addr, 255) And reg_CHIP_ID_ReadCompMask

        ' For a masked word of &H2A57 the fields are ID_CLASS 2, ID_FREQ 10 (&HA), BASE_REV 5,
        ' METAL_REV 1 (bits 3..2 = 01) and VARIANTS 3 (bits 1..0 = 11).
        ID_CLASS.SetValue(Me, CUShort((value And (&HFUI << 12)) >> 12))
        ID_FREQ.SetValue(Me, CUShort((value And (&HFUI << 8)) >> 8))
        BASE_REV.SetValue(Me, CUShort((value And (&HFUI << 4)) >> 4))
        ' METAL_REV and VARIANTS split the low nibble, two bits each, so each ranges from 0 to 3.
        METAL_REV.SetValue(Me, CUShort((value And (&H3UI << 2)) >> 2))
        VARIANTS.SetValue(Me, CUShort((value And (&H3UI << 0)) >> 0))

    End Sub
#End Region

#Region "Reg_CRC_RESULT"
    ''' <summary>
    ''' Reads REG_CRC_RESULT and unpacks it into the cached fields. CRC_RESULT is read-only and
    ''' fills the whole register.
    ''' </summary>
    Public Overridable Sub Read_CRC_RESULT()
        ' Only one field is involved, so after the usual address and mask lookups there is one
        ' field lookup and one extraction.
        Dim PI As Reflection.PropertyInfo

        Dim reg_CRC_RESULT_Addr As Byte
        Dim reg_CRC_RESULT_ReadCompMask As UInt32

        Dim value As UInt32

        'REG_CRC_RESULT_ADDR
        PI = meType.GetProperty("REG_CRC_RESULT_ADDR", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        ' If REG_CRC_RESULT_ADDR is missing, this GetValue throws NullReferenceException before
        ' the read.
        reg_CRC_RESULT_Addr = PI.GetValue(Me)

        'REG_CRC_RESULT_READ_COMP_MASK
        PI = meType.GetProperty("REG_CRC_RESULT_READ_COMP_MASK", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        ' CRC_RESULT takes every bit of the word, so any zero in this mask becomes a zero bit in
        ' the cached result.
        reg_CRC_RESULT_ReadCompMask = PI.GetValue(Me)

        ' GetField returns Nothing if pvt_CRC_RESULT is absent. The SetValue below then throws,
        ' but only after the chip has been read.
        Dim CRC_RESULT As Reflection.FieldInfo = meType.GetField("pvt_CRC_RESULT", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)

        ' The read happens once per call; the cached result is refreshed only by calling again.
        value = ReadRegister(reg_CRC_RESULT_Addr, 255) And reg_CRC_RESULT_ReadCompMask

        ' Masking with &HFFFF and shifting by 0 keep bits 15..0 unchanged and drop anything above
        ' bit 15 that the mask may let through. CUShort therefore always gets a value from 0 to
        ' 65535; a masked word of &H1234 caches 4660.
        CRC_RESULT.SetValue(Me, CUShort((value And (&HFFFFUI << 0)) >> 0))

    End Sub
#End Region

#Region "Reg_CTRL_CFG"
    ''' <summary>
    ''' Reads REG_CTRL_CFG and unpacks it into the cached fields, using the bit layout of
    ''' Write_CTRL_CFG. REG_CTRL_CFG_READ_COMP_MASK (&amp;HBFF) drops bits 15..12 and 10, which hold
    ''' the write-only IO_TEST, RSV_CTRL_CFG, SCAN_MODE, RESET and SHIFTREG_ADDR_PROG, so those
    ''' cached fields are left as they are. The read-only SHIFTREG_ADDR_EN is bit 11, the one bit
    ''' Write_CTRL_CFG leaves free that the mask keeps.
    ''' </summary>
    Public Overridable Sub Read_CTRL_CFG()
        ' The lookup path is the shared one. What sets this register apart is that its fields
        ' cover only part of the word.
        Dim PI As Reflection.PropertyInfo

        Dim reg_CTRL_CFG_Addr As Byte
        Dim reg_CTRL_CFG_ReadCompMask As UInt32

        Dim value As UInt32

        'REG_CTRL_CFG_ADDR
        PI = meType.GetProperty("REG_CTRL_CFG_ADDR", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        ' If REG_CTRL_CFG_ADDR is missing, this line throws NullReferenceException and nothing is
        ' read or cached.
        reg_CTRL_CFG_Addr = PI.GetValue(Me)

        'REG_CTRL_CFG_READ_COMP_MASK
        PI = meType.GetProperty("REG_CTRL_CFG_READ_COMP_MASK", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        ' The extraction lines below touch only bit 11 and bits 9..0. No line reads bit 10 or bits
        ' 15..12, so those bits affect no field whatever this mask lets through.
        reg_CTRL_CFG_ReadCompMask = PI.GetValue(Me)

        ' Only seven fields are looked up, and a call updates only these seven.
        Dim SHIFTREG_ADDR_EN As Reflection.FieldInfo = meType.GetField("pvt_SHIFTREG_ADDR_EN", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim SA_IDX As Reflection.FieldInfo = meType.GetField("pvt_SA_IDX", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim STROBE_PROG As Reflection.FieldInfo = meType.GetField("pvt_STROBE_PROG", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim H_TRN As Reflection.FieldInfo = meType.GetField("pvt_H_TRN", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim V_TRN As Reflection.FieldInfo = meType.GetField("pvt_V_TRN", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim H_EN As Reflection.FieldInfo = meType.GetField("pvt_H_EN", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim V_EN As Reflection.FieldInfo = meType.GetField("pvt_V_EN", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)

        ' A single read supplies all seven fields.
        value = ReadRegister(reg_CTRL_CFG_Addr, 255) And reg_CTRL_CFG_ReadCompMask

        ' For a masked word of &H0BFF the fields are SHIFTREG_ADDR_EN 1, SA_IDX 7, STROBE_PROG 7,
        ' and 1 for each of H_TRN, V_TRN, H_EN and V_EN.
        SHIFTREG_ADDR_EN.SetValue(Me, CUShort((value And (&H1UI << 11)) >> 11))
        ' SA_IDX is bits 9..7, so it starts two bits below SHIFTREG_ADDR_EN, with the unread bit
        ' 10 in between. Like STROBE_PROG in bits 6..4, it ranges from 0 to 7.
        SA_IDX.SetValue(Me, CUShort((value And (&H7UI << 7)) >> 7))
        STROBE_PROG.SetValue(Me, CUShort((value And (&H7UI << 4)) >> 4))
        ' The last four fields are single bits: H_TRN 3, V_TRN 2, H_EN 1 and V_EN 0.
        H_TRN.SetValue(Me, CUShort((value And (&H1UI << 3)) >> 3))
        V_TRN.SetValue(Me, CUShort((value And (&H1UI << 2)) >> 2))
        H_EN.SetValue(Me, CUShort((value And (&H1UI << 1)) >> 1))
        V_EN.SetValue(Me, CUShort((value And (&H1UI << 0)) >> 0))

    End Sub
#End Region

#Region "Reg_DATA_ADC"
    ''' <summary>
    ''' Reads REG_DATA_ADC_n for the index given and unpacks it into the cached fields. DATA_ADC_n
    ''' is read-only: ADC_VALUE_n is the 10-bit code (full scale 1023) in bits 9..0, ADC_DONE_n bit
    ''' 10 and RSV_DATA_ADC_n bits 15..11. The index runs from 1 to 32.
    ''' </summary>
    Public Overridable Sub Read_DATA_ADC(ByRef index As Byte)
        ' Unlike the fixed registers, this sub builds every name from index. The same code
        ' therefore serves each REG_DATA_ADC_n register and the pvt_ fields that carry the same
        ' number.
        Dim PI As Reflection.PropertyInfo

        Dim reg_DATA_ADC_Addr As Byte
        Dim reg_DATA_ADC_ReadCompMask As UInt32

        Dim value As UInt32

        'REG_DATA_ADC_n_ADDR
        PI = meType.GetProperty(String.Format("REG_DATA_ADC_{0}_ADDR", index), Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        ' String.Format writes the Byte in plain decimal with no padding, so index 5 looks up
        ' REG_DATA_ADC_5_ADDR. An index with no such property leaves PI as Nothing, and this line
        ' throws NullReferenceException before the read.
        reg_DATA_ADC_Addr = PI.GetValue(Me)

        'REG_DATA_ADC_n_READ_COMP_MASK
        PI = meType.GetProperty(String.Format("REG_DATA_ADC_{0}_READ_COMP_MASK", index), Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        ' Each index has its own mask property, so the filtering can differ from one DATA_ADC_n
        ' register to the next.
        reg_DATA_ADC_ReadCompMask = PI.GetValue(Me)

        ' The three field names also carry the index, so a call updates only that register's own
        ' three cached values. index is passed ByRef but never assigned here, so the caller's
        ' variable keeps its value.
        Dim RSV_DATA_ADC As Reflection.FieldInfo = meType.GetField(String.Format("pvt_RSV_DATA_ADC_{0}", index), Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim ADC_DONE As Reflection.FieldInfo = meType.GetField(String.Format("pvt_ADC_DONE_{0}", index), Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim ADC_VALUE As Reflection.FieldInfo = meType.GetField(String.Format("pvt_ADC_VALUE_{0}", index), Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)

        ' One read per call; reading several channels means one call per index.
        value = ReadRegister(reg_DATA_ADC_Addr, 255) And reg_DATA_ADC_ReadCompMask

        ' For a masked word of &H07FF the fields are RSV_DATA_ADC_n 0 (bits 15..11), ADC_DONE_n 1
        ' (bit 10) and ADC_VALUE_n 1023 (bits 9..0 all set). A word of &H0400 gives ADC_DONE_n 1
        ' with ADC_VALUE_n 0.
        RSV_DATA_ADC.SetValue(Me, CUShort((value And (&H1FUI << 11)) >> 11))
        ADC_DONE.SetValue(Me, CUShort((value And (&H1UI << 10)) >> 10))
        ' ADC_VALUE_n is taken with &H3FF, so the cached code stays within 0 to 1023 and the done
        ' flag in bit 10 never leaks into it.
        ADC_VALUE.SetValue(Me, CUShort((value And (&H3FFUI << 0)) >> 0))

    End Sub
#End Region

#Region "Reg_DATA_OTP1"
    ''' <summary>
    ''' Reads REG_DATA_OTP1 and unpacks it into the cached fields. DATA_OTP1 is read-only:
    ''' DATA_OTP_REG1 in bits 15..8, DATA_OTP_REG0 in bits 7..0.
    ''' </summary>
    Public Overridable Sub Read_DATA_OTP1()
        ' The eight DATA_OTP registers share one pattern. Register k carries DATA_OTP_REG(2k-1) in
        ' its high byte and DATA_OTP_REG(2k-2) in its low byte, so DATA_OTP1 holds bytes 1 and 0
        ' and DATA_OTP8 holds bytes 15 and 14.
        Dim PI As Reflection.PropertyInfo

        Dim reg_DATA_OTP1_Addr As Byte
        Dim reg_DATA_OTP1_ReadCompMask As UInt32

        Dim value As UInt32

        'REG_DATA_OTP1_ADDR
        PI = meType.GetProperty("REG_DATA_OTP1_ADDR", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        ' NullReferenceException here if REG_DATA_OTP1_ADDR is missing; nothing is read in that
        ' case.
        reg_DATA_OTP1_Addr = PI.GetValue(Me)

        'REG_DATA_OTP1_READ_COMP_MASK
        PI = meType.GetProperty("REG_DATA_OTP1_READ_COMP_MASK", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        ' A zero bit in this mask shows up as a zero bit in one of the two cached bytes.
        reg_DATA_OTP1_ReadCompMask = PI.GetValue(Me)

        ' Two byte-wide fields are looked up, the high byte first.
        Dim DATA_OTP_REG1 As Reflection.FieldInfo = meType.GetField("pvt_DATA_OTP_REG1", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim DATA_OTP_REG0 As Reflection.FieldInfo = meType.GetField("pvt_DATA_OTP_REG0", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)

        ' Both bytes come from this one read.
        value = ReadRegister(reg_DATA_OTP1_Addr, 255) And reg_DATA_OTP1_ReadCompMask

        ' (value And &HFF00) >> 8 moves the high byte down. For a masked word of &H3C81,
        ' DATA_OTP_REG1 becomes &H3C (60) and DATA_OTP_REG0 becomes &H81 (129).
        DATA_OTP_REG1.SetValue(Me, CUShort((value And (&HFFUI << 8)) >> 8))
        ' Each cached byte is 0 to 255 but is passed as a UShort, like every other value in this
        ' file.
        DATA_OTP_REG0.SetValue(Me, CUShort((value And (&HFFUI << 0)) >> 0))

    End Sub
#End Region

#Region "Reg_DATA_OTP2"
    ''' <summary>
    ''' Reads REG_DATA_OTP2 and unpacks it into the cached fields. DATA_OTP2 is read-only:
    ''' DATA_OTP_REG3 in bits 15..8, DATA_OTP_REG2 in bits 7..0.
    ''' </summary>
    Public Overridable Sub Read_DATA_OTP2()
        ' This second of the eight OTP words holds OTP bytes 3 and 2; only the names differ from
        ' Read_DATA_OTP1.
        Dim PI As Reflection.PropertyInfo

        Dim reg_DATA_OTP2_Addr As Byte
        Dim reg_DATA_OTP2_ReadCompMask As UInt32

        Dim value As UInt32

        'REG_DATA_OTP2_ADDR
        PI = meType.GetProperty("REG_DATA_OTP2_ADDR", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        ' A missing REG_DATA_OTP2_ADDR throws NullReferenceException here, before any read.
        reg_DATA_OTP2_Addr = PI.GetValue(Me)

        'REG_DATA_OTP2_READ_COMP_MASK
        PI = meType.GetProperty("REG_DATA_OTP2_READ_COMP_MASK", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        ' Mask bits at zero clear the matching bits of DATA_OTP_REG3 or DATA_OTP_REG2.
        reg_DATA_OTP2_ReadCompMask = PI.GetValue(Me)

        Dim DATA_OTP_REG3 As Reflection.FieldInfo = meType.GetField("pvt_DATA_OTP_REG3", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim DATA_OTP_REG2 As Reflection.FieldInfo = meType.GetField("pvt_DATA_OTP_REG2", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)

        ' One read supplies both bytes.
        value = ReadRegister(reg_DATA_OTP2_Addr, 255) And reg_DATA_OTP2_ReadCompMask

        ' For a masked word of &H7F02, DATA_OTP_REG3 becomes 127 and DATA_OTP_REG2 becomes 2.
        DATA_OTP_REG3.SetValue(Me, CUShort((value And (&HFFUI << 8)) >> 8))
        DATA_OTP_REG2.SetValue(Me, CUShort((value And (&HFFUI << 0)) >> 0))

    End Sub
#End Region

#Region "Reg_DATA_OTP3"
    ''' <summary>
    ''' Reads REG_DATA_OTP3 and unpacks it into the cached fields. DATA_OTP3 is read-only:
    ''' DATA_OTP_REG5 in bits 15..8, DATA_OTP_REG4 in bits 7..0.
    ''' </summary>
    Public Overridable Sub Read_DATA_OTP3()
        ' This third OTP word holds OTP bytes 5 and 4, laid out high then low like the others.
        Dim PI As Reflection.PropertyInfo

        Dim reg_DATA_OTP3_Addr As Byte
        Dim reg_DATA_OTP3_ReadCompMask As UInt32

        Dim value As UInt32

        'REG_DATA_OTP3_ADDR
        PI = meType.GetProperty("REG_DATA_OTP3_ADDR", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        ' A missing REG_DATA_OTP3_ADDR throws NullReferenceException here, before any read.
        reg_DATA_OTP3_Addr = PI.GetValue(Me)

        'REG_DATA_OTP3_READ_COMP_MASK
        PI = meType.GetProperty("REG_DATA_OTP3_READ_COMP_MASK", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        ' Mask bits at zero clear the matching bits of DATA_OTP_REG5 or DATA_OTP_REG4.
        reg_DATA_OTP3_ReadCompMask = PI.GetValue(Me)

        Dim DATA_OTP_REG5 As Reflection.FieldInfo = meType.GetField("pvt_DATA_OTP_REG5", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim DATA_OTP_REG4 As Reflection.FieldInfo = meType.GetField("pvt_DATA_OTP_REG4", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)

        ' One read supplies both bytes.
        value = ReadRegister(reg_DATA_OTP3_Addr, 255) And reg_DATA_OTP3_ReadCompMask

        ' For a masked word of &HFF00, DATA_OTP_REG5 becomes 255 and DATA_OTP_REG4 becomes 0.
        DATA_OTP_REG5.SetValue(Me, CUShort((value And (&HFFUI << 8)) >> 8))
        DATA_OTP_REG4.SetValue(Me, CUShort((value And (&HFFUI << 0)) >> 0))

    End Sub
#End Region

#Region "Reg_DATA_OTP4"
    ''' <summary>
    ''' Reads REG_DATA_OTP4 and unpacks it into the cached fields. DATA_OTP4 is read-only:
    ''' DATA_OTP_REG7 in bits 15..8, DATA_OTP_REG6 in bits 7..0.
    ''' </summary>
    Public Overridable Sub Read_DATA_OTP4()
        ' This fourth OTP word holds OTP bytes 7 and 6.
        Dim PI As Reflection.PropertyInfo

        Dim reg_DATA_OTP4_Addr As Byte
        Dim reg_DATA_OTP4_ReadCompMask As UInt32

        Dim value As UInt32

        'REG_DATA_OTP4_ADDR
        PI = meType.GetProperty("REG_DATA_OTP4_ADDR", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        ' A missing REG_DATA_OTP4_ADDR throws NullReferenceException here, before any read.
        reg_DATA_OTP4_Addr = PI.GetValue(Me)

        'REG_DATA_OTP4_READ_COMP_MASK
        PI = meType.GetProperty("REG_DATA_OTP4_READ_COMP_MASK", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        ' Mask bits at zero clear the matching bits of DATA_OTP_REG7 or DATA_OTP_REG6.
        reg_DATA_OTP4_ReadCompMask = PI.GetValue(Me)

        Dim DATA_OTP_REG7 As Reflection.FieldInfo = meType.GetField("pvt_DATA_OTP_REG7", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim DATA_OTP_REG6 As Reflection.FieldInfo = meType.GetField("pvt_DATA_OTP_REG6", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)

        ' One read supplies both bytes.
        value = ReadRegister(reg_DATA_OTP4_Addr, 255) And reg_DATA_OTP4_ReadCompMask

        ' For a masked word of &H0110, DATA_OTP_REG7 becomes 1 and DATA_OTP_REG6 becomes 16.
        DATA_OTP_REG7.SetValue(Me, CUShort((value And (&HFFUI << 8)) >> 8))
        DATA_OTP_REG6.SetValue(Me, CUShort((value And (&HFFUI << 0)) >> 0))

    End Sub
#End Region

#Region "Reg_DATA_OTP5"
    ''' <summary>
    ''' Reads REG_DATA_OTP5 and unpacks it into the cached fields. DATA_OTP5 is read-only:
    ''' DATA_OTP_REG9 in bits 15..8, DATA_OTP_REG8 in bits 7..0.
    ''' </summary>
    Public Overridable Sub Read_DATA_OTP5()
        ' This fifth OTP word holds OTP bytes 9 and 8.
        Dim PI As Reflection.PropertyInfo

        Dim reg_DATA_OTP5_Addr As Byte
        Dim reg_DATA_OTP5_ReadCompMask As UInt32

        Dim value As UInt32

        'REG_DATA_OTP5_ADDR
        PI = meType.GetProperty("REG_DATA_OTP5_ADDR", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        ' A missing REG_DATA_OTP5_ADDR throws NullReferenceException here, before any read.
        reg_DATA_OTP5_Addr = PI.GetValue(Me)

        'REG_DATA_OTP5_READ_COMP_MASK
        PI = meType.GetProperty("REG_DATA_OTP5_READ_COMP_MASK", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        ' Mask bits at zero clear the matching bits of DATA_OTP_REG9 or DATA_OTP_REG8.
        reg_DATA_OTP5_ReadCompMask = PI.GetValue(Me)

        Dim DATA_OTP_REG9 As Reflection.FieldInfo = meType.GetField("pvt_DATA_OTP_REG9", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim DATA_OTP_REG8 As Reflection.FieldInfo = meType.GetField("pvt_DATA_OTP_REG8", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)

        ' One read supplies both bytes.
        value = ReadRegister(reg_DATA_OTP5_Addr, 255) And reg_DATA_OTP5_ReadCompMask

        ' For a masked word of &HA55A, DATA_OTP_REG9 becomes &HA5 (165) and DATA_OTP_REG8 becomes
        ' &H5A (90).
        DATA_OTP_REG9.SetValue(Me, CUShort((value And (&HFFUI << 8)) >> 8))
        DATA_OTP_REG8.SetValue(Me, CUShort((value And (&HFFUI << 0)) >> 0))

    End Sub
#End Region

#Region "Reg_DATA_OTP6"
    ''' <summary>
    ''' Reads REG_DATA_OTP6 and unpacks it into the cached fields. DATA_OTP6 is read-only:
    ''' DATA_OTP_REG11 in bits 15..8, DATA_OTP_REG10 in bits 7..0.
    ''' </summary>
    Public Overridable Sub Read_DATA_OTP6()
        ' This sixth OTP word holds OTP bytes 11 and 10.
        Dim PI As Reflection.PropertyInfo

        Dim reg_DATA_OTP6_Addr As Byte
        Dim reg_DATA_OTP6_ReadCompMask As UInt32

        Dim value As UInt32

        'REG_DATA_OTP6_ADDR
        PI = meType.GetProperty("REG_DATA_OTP6_ADDR", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        ' A missing REG_DATA_OTP6_ADDR throws NullReferenceException here, before any read.
        reg_DATA_OTP6_Addr = PI.GetValue(Me)

        'REG_DATA_OTP6_READ_COMP_MASK
        PI = meType.GetProperty("REG_DATA_OTP6_READ_COMP_MASK", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        ' Mask bits at zero clear the matching bits of DATA_OTP_REG11 or DATA_OTP_REG10.
        reg_DATA_OTP6_ReadCompMask = PI.GetValue(Me)

        Dim DATA_OTP_REG11 As Reflection.FieldInfo = meType.GetField("pvt_DATA_OTP_REG11", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim DATA_OTP_REG10 As Reflection.FieldInfo = meType.GetField("pvt_DATA_OTP_REG10", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)

        ' One read supplies both bytes.
        value = ReadRegister(reg_DATA_OTP6_Addr, 255) And reg_DATA_OTP6_ReadCompMask

        ' For a masked word of &H8000, DATA_OTP_REG11 becomes 128 and DATA_OTP_REG10 becomes 0.
        DATA_OTP_REG11.SetValue(Me, CUShort((value And (&HFFUI << 8)) >> 8))
        DATA_OTP_REG10.SetValue(Me, CUShort((value And (&HFFUI << 0)) >> 0))

    End Sub
#End Region

#Region "Reg_DATA_OTP7"
    ''' <summary>
    ''' Reads REG_DATA_OTP7 and unpacks it into the cached fields. DATA_OTP7 is read-only:
    ''' DATA_OTP_REG13 in bits 15..8, DATA_OTP_REG12 in bits 7..0.
    ''' </summary>
    Public Overridable Sub Read_DATA_OTP7()
        ' This seventh OTP word holds OTP bytes 13 and 12.
        Dim PI As Reflection.PropertyInfo

        Dim reg_DATA_OTP7_Addr As Byte
        Dim reg_DATA_OTP7_ReadCompMask As UInt32

        Dim value As UInt32

        'REG_DATA_OTP7_ADDR
        PI = meType.GetProperty("REG_DATA_OTP7_ADDR", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        ' A missing REG_DATA_OTP7_ADDR throws NullReferenceException here, before any read.
        reg_DATA_OTP7_Addr = PI.GetValue(Me)

        'REG_DATA_OTP7_READ_COMP_MASK
        PI = meType.GetProperty("REG_DATA_OTP7_READ_COMP_MASK", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        ' Mask bits at zero clear the matching bits of DATA_OTP_REG13 or DATA_OTP_REG12.
        reg_DATA_OTP7_ReadCompMask = PI.GetValue(Me)

        Dim DATA_OTP_REG13 As Reflection.FieldInfo = meType.GetField("pvt_DATA_OTP_REG13", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim DATA_OTP_REG12 As Reflection.FieldInfo = meType.GetField("pvt_DATA_OTP_REG12", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)

        ' One read supplies both bytes.
        value = ReadRegister(reg_DATA_OTP7_Addr, 255) And reg_DATA_OTP7_ReadCompMask

        ' For a masked word of &H00FF, DATA_OTP_REG13 becomes 0 and DATA_OTP_REG12 becomes 255.
        DATA_OTP_REG13.SetValue(Me, CUShort((value And (&HFFUI << 8)) >> 8))
        DATA_OTP_REG12.SetValue(Me, CUShort((value And (&HFFUI << 0)) >> 0))

    End Sub
#End Region

#Region "Reg_DATA_OTP8"
    ''' <summary>
    ''' Reads REG_DATA_OTP8 and unpacks it into the cached fields. DATA_OTP8 is read-only:
    ''' DATA_OTP_REG15 in bits 15..8, DATA_OTP_REG14 in bits 7..0.
    ''' </summary>
    Public Overridable Sub Read_DATA_OTP8()
        ' This last OTP word holds OTP bytes 15 and 14; bytes 0 through 15 are spread over
        ' DATA_OTP1 to DATA_OTP8.
        Dim PI As Reflection.PropertyInfo

        Dim reg_DATA_OTP8_Addr As Byte
        Dim reg_DATA_OTP8_ReadCompMask As UInt32

        Dim value As UInt32

        'REG_DATA_OTP8_ADDR
        PI = meType.GetProperty("REG_DATA_OTP8_ADDR", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        ' A missing REG_DATA_OTP8_ADDR throws NullReferenceException here, before any read.
        reg_DATA_OTP8_Addr = PI.GetValue(Me)

        'REG_DATA_OTP8_READ_COMP_MASK
        PI = meType.GetProperty("REG_DATA_OTP8_READ_COMP_MASK", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        ' Mask bits at zero clear the matching bits of DATA_OTP_REG15 or DATA_OTP_REG14.
        reg_DATA_OTP8_ReadCompMask = PI.GetValue(Me)

        Dim DATA_OTP_REG15 As Reflection.FieldInfo = meType.GetField("pvt_DATA_OTP_REG15", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim DATA_OTP_REG14 As Reflection.FieldInfo = meType.GetField("pvt_DATA_OTP_REG14", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)

        ' One read supplies both bytes.
        value = ReadRegister(reg_DATA_OTP8_Addr, 255) And reg_DATA_OTP8_ReadCompMask

        ' For a masked word of &H1E2D, DATA_OTP_REG15 becomes 30 and DATA_OTP_REG14 becomes 45.
        DATA_OTP_REG15.SetValue(Me, CUShort((value And (&HFFUI << 8)) >> 8))
        DATA_OTP_REG14.SetValue(Me, CUShort((value And (&HFFUI << 0)) >> 0))

    End Sub
#End Region

#Region "Reg_DATA_PCM1"
    ''' <summary>
    ''' Reads REG_DATA_PCM1 and unpacks it into the cached fields. DATA_PCM1 is read-only:
    ''' RSV_PCM_DATA_1 in bits 15..12, DATA_CH1 in bits 11..0.
    ''' </summary>
    Public Overridable Sub Read_DATA_PCM1()
        ' DATA_PCM1, DATA_PCM2 and DATA_PCM3 differ only in their names. Each yields one 12-bit
        ' channel value and a 4-bit reserved field.
        Dim PI As Reflection.PropertyInfo

        Dim reg_DATA_PCM1_Addr As Byte
        Dim reg_DATA_PCM1_ReadCompMask As UInt32

        Dim value As UInt32

        'REG_DATA_PCM1_ADDR
        PI = meType.GetProperty("REG_DATA_PCM1_ADDR", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        ' A missing REG_DATA_PCM1_ADDR throws NullReferenceException here, before any read.
        reg_DATA_PCM1_Addr = PI.GetValue(Me)

        'REG_DATA_PCM1_READ_COMP_MASK
        PI = meType.GetProperty("REG_DATA_PCM1_READ_COMP_MASK", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        ' Mask bits at zero clear the matching bits of DATA_CH1 or RSV_PCM_DATA_1.
        reg_DATA_PCM1_ReadCompMask = PI.GetValue(Me)

        Dim RSV_PCM_DATA_1 As Reflection.FieldInfo = meType.GetField("pvt_RSV_PCM_DATA_1", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim DATA_CH1 As Reflection.FieldInfo = meType.GetField("pvt_DATA_CH1", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)

        ' One read supplies the channel value and its reserved bits together.
        value = ReadRegister(reg_DATA_PCM1_Addr, 255) And reg_DATA_PCM1_ReadCompMask

        ' For a masked word of &HF800 the fields are RSV_PCM_DATA_1 15 and DATA_CH1 &H800 (2048).
        RSV_PCM_DATA_1.SetValue(Me, CUShort((value And (&HFUI << 12)) >> 12))
        ' DATA_CH1 is cached as an unsigned value from 0 to 4095. No sign extension is done here,
        ' so a code with bit 11 set stays a large positive number.
        DATA_CH1.SetValue(Me, CUShort((value And (&HFFFUI << 0)) >> 0))

    End Sub
#End Region

#Region "Reg_DATA_PCM2"
    ''' <summary>
    ''' Reads REG_DATA_PCM2 and unpacks it into the cached fields. DATA_PCM2 is read-only:
    ''' RSV_PCM_DATA_2 in bits 15..12, DATA_CH2 in bits 11..0.
    ''' </summary>
    Public Overridable Sub Read_DATA_PCM2()
        ' This follows the same layout as Read_DATA_PCM1, for the second channel.
        Dim PI As Reflection.PropertyInfo

        Dim reg_DATA_PCM2_Addr As Byte
        Dim reg_DATA_PCM2_ReadCompMask As UInt32

        Dim value As UInt32

        'REG_DATA_PCM2_ADDR
        PI = meType.GetProperty("REG_DATA_PCM2_ADDR", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        ' A missing REG_DATA_PCM2_ADDR throws NullReferenceException here, before any read.
        reg_DATA_PCM2_Addr = PI.GetValue(Me)

        'REG_DATA_PCM2_READ_COMP_MASK
        PI = meType.GetProperty("REG_DATA_PCM2_READ_COMP_MASK", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        ' Mask bits at zero clear the matching bits of DATA_CH2 or RSV_PCM_DATA_2.
        reg_DATA_PCM2_ReadCompMask = PI.GetValue(Me)

        Dim RSV_PCM_DATA_2 As Reflection.FieldInfo = meType.GetField("pvt_RSV_PCM_DATA_2", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim DATA_CH2 As Reflection.FieldInfo = meType.GetField("pvt_DATA_CH2", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)

        ' One read per call.
        value = ReadRegister(reg_DATA_PCM2_Addr, 255) And reg_DATA_PCM2_ReadCompMask

        ' For a masked word of &H0ABC the fields are RSV_PCM_DATA_2 0 and DATA_CH2 &HABC (2748).
        RSV_PCM_DATA_2.SetValue(Me, CUShort((value And (&HFUI << 12)) >> 12))
        ' DATA_CH2 is taken with &HFFF and is not sign-extended, so it stays within 0 to 4095.
        DATA_CH2.SetValue(Me, CUShort((value And (&HFFFUI << 0)) >> 0))

    End Sub
#End Region

#Region "Reg_DATA_PCM3"
    ''' <summary>
    ''' Reads REG_DATA_PCM3 and unpacks it into the cached fields. DATA_PCM3 is read-only:
    ''' RSV_PCM_DATA_3 in bits 15..12, DATA_CH3 in bits 11..0.
    ''' </summary>
    Public Overridable Sub Read_DATA_PCM3()
        ' This follows the same layout again, for the third channel.
        Dim PI As Reflection.PropertyInfo

        Dim reg_DATA_PCM3_Addr As Byte
        Dim reg_DATA_PCM3_ReadCompMask As UInt32

        Dim value As UInt32

        'REG_DATA_PCM3_ADDR
        PI = meType.GetProperty("REG_DATA_PCM3_ADDR", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        ' A missing REG_DATA_PCM3_ADDR throws NullReferenceException here, before any read.
        reg_DATA_PCM3_Addr = PI.GetValue(Me)

        'REG_DATA_PCM3_READ_COMP_MASK
        PI = meType.GetProperty("REG_DATA_PCM3_READ_COMP_MASK", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        ' Mask bits at zero clear the matching bits of DATA_CH3 or RSV_PCM_DATA_3.
        reg_DATA_PCM3_ReadCompMask = PI.GetValue(Me)

        Dim RSV_PCM_DATA_3 As Reflection.FieldInfo = meType.GetField("pvt_RSV_PCM_DATA_3", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim DATA_CH3 As Reflection.FieldInfo = meType.GetField("pvt_DATA_CH3", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)

        ' One read per call.
        value = ReadRegister(reg_DATA_PCM3_Addr, 255) And reg_DATA_PCM3_ReadCompMask

        ' For a masked word of &H1FFF the fields are RSV_PCM_DATA_3 1 and DATA_CH3 4095, the
        ' largest 12-bit code.
        RSV_PCM_DATA_3.SetValue(Me, CUShort((value And (&HFUI << 12)) >> 12))
        DATA_CH3.SetValue(Me, CUShort((value And (&HFFFUI << 0)) >> 0))

    End Sub
#End Region

#Region "Reg_ENH"
    ''' <summary>
    ''' Reads REG_ENH and unpacks it into the cached fields, using the bit layout of Write_ENH.
    ''' </summary>
    Public Overridable Sub Read_ENH()
        ' Address, mask and all eleven fields are found by name, as in the other Read_ subs.
        Dim PI As Reflection.PropertyInfo

        Dim reg_ENH_Addr As Byte
        Dim reg_ENH_ReadCompMask As UInt32

        Dim value As UInt32

        'REG_ENH_ADDR
        PI = meType.GetProperty("REG_ENH_ADDR", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        ' A missing REG_ENH_ADDR throws NullReferenceException here, before any read.
        reg_ENH_Addr = PI.GetValue(Me)

        'REG_ENH_READ_COMP_MASK
        PI = meType.GetProperty("REG_ENH_READ_COMP_MASK", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        ' Every enable whose bit this mask clears is cached as 0, that is, as disabled.
        reg_ENH_ReadCompMask = PI.GetValue(Me)

        ' There are eleven fields: two reserved groups in bits 15..13 and 7..4, five transmit
        ' enables in bits 12..8 and four receive enables in bits 3..0.
        Dim RSV_ENH_15_13 As Reflection.FieldInfo = meType.GetField("pvt_RSV_ENH_15_13", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim TXH_PA_EN As Reflection.FieldInfo = meType.GetField("pvt_TXH_PA_EN", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim TXH_DA_EN As Reflection.FieldInfo = meType.GetField("pvt_TXH_DA_EN", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim TXH_PS_EN As Reflection.FieldInfo = meType.GetField("pvt_TXH_PS_EN", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim TXH_VGA2_EN As Reflection.FieldInfo = meType.GetField("pvt_TXH_VGA2_EN", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim TXH_VGA1_EN As Reflection.FieldInfo = meType.GetField("pvt_TXH_VGA1_EN", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim RSV_ENH_7_4 As Reflection.FieldInfo = meType.GetField("pvt_RSV_ENH_7_4", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim RXH_LNA1_EN As Reflection.FieldInfo = meType.GetField("pvt_RXH_LNA1_EN", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim RXH_LNA2_EN As Reflection.FieldInfo = meType.GetField("pvt_RXH_LNA2_EN", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim RXH_PS_EN As Reflection.FieldInfo = meType.GetField("pvt_RXH_PS_EN", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim RXH_VGA_EN As Reflection.FieldInfo = meType.GetField("pvt_RXH_VGA_EN", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)

        ' Transmit and receive enables are taken from this single read.
        value = ReadRegister(reg_ENH_Addr, 255) And reg_ENH_ReadCompMask

        ' For a masked word of &H1F0F the fields are RSV_ENH_15_13 0, 1 for all five TXH_ enables,
        ' RSV_ENH_7_4 0, and 1 for all four RXH_ enables. A word of &H1000 sets only TXH_PA_EN.
        RSV_ENH_15_13.SetValue(Me, CUShort((value And (&H7UI << 13)) >> 13))
        TXH_PA_EN.SetValue(Me, CUShort((value And (&H1UI << 12)) >> 12))
        TXH_DA_EN.SetValue(Me, CUShort((value And (&H1UI << 11)) >> 11))
        TXH_PS_EN.SetValue(Me, CUShort((value And (&H1UI << 10)) >> 10))
        TXH_VGA2_EN.SetValue(Me, CUShort((value And (&H1UI << 9)) >> 9))
        TXH_VGA1_EN.SetValue(Me, CUShort((value And (&H1UI << 8)) >> 8))
        ' RSV_ENH_7_4 is read as one 4-bit value from 0 to 15, even though it sits between the two
        ' groups of enables.
        RSV_ENH_7_4.SetValue(Me, CUShort((value And (&HFUI << 4)) >> 4))
        ' In the low nibble RXH_LNA1_EN is bit 3 and RXH_LNA2_EN is bit 2, the reverse of the
        ' numeric order in their names.
        RXH_LNA1_EN.SetValue(Me, CUShort((value And (&H1UI << 3)) >> 3))
        RXH_LNA2_EN.SetValue(Me, CUShort((value And (&H1UI << 2)) >> 2))
        RXH_PS_EN.SetValue(Me, CUShort((value And (&H1UI << 1)) >> 1))
        RXH_VGA_EN.SetValue(Me, CUShort((value And (&H1UI << 0)) >> 0))

    End Sub
#End Region

#Region "Reg_ENV"
    ''' <summary>
    ''' Reads REG_ENV and unpacks it into the cached fields, using the bit layout of Write_ENV.
    ''' </summary>
    Public Overridable Sub Read_ENV()
        ' This mirrors Read_ENH bit for bit, using the TXV_ and RXV_ fields.
        Dim PI As Reflection.PropertyInfo

        Dim reg_ENV_Addr As Byte
        Dim reg_ENV_ReadCompMask As UInt32

        Dim value As UInt32

        'REG_ENV_ADDR
        PI = meType.GetProperty("REG_ENV_ADDR", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        ' A missing REG_ENV_ADDR throws NullReferenceException here, before any read.
        reg_ENV_Addr = PI.GetValue(Me)

        'REG_ENV_READ_COMP_MASK
        PI = meType.GetProperty("REG_ENV_READ_COMP_MASK", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        ' Every enable whose bit this mask clears is cached as 0.
        reg_ENV_ReadCompMask = PI.GetValue(Me)

        ' The grouping is the same as in REG_ENH: reserved bits 15..13, five TXV_ enables in
        ' 12..8, reserved bits 7..4 and four RXV_ enables in 3..0.
        Dim RSV_ENV_15_13 As Reflection.FieldInfo = meType.GetField("pvt_RSV_ENV_15_13", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim TXV_PA_EN As Reflection.FieldInfo = meType.GetField("pvt_TXV_PA_EN", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim TXV_DA_EN As Reflection.FieldInfo = meType.GetField("pvt_TXV_DA_EN", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim TXV_PS_EN As Reflection.FieldInfo = meType.GetField("pvt_TXV_PS_EN", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim TXV_VGA2_EN As Reflection.FieldInfo = meType.GetField("pvt_TXV_VGA2_EN", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim TXV_VGA1_EN As Reflection.FieldInfo = meType.GetField("pvt_TXV_VGA1_EN", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim RSV_ENV_7_4 As Reflection.FieldInfo = meType.GetField("pvt_RSV_ENV_7_4", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim RXV_LNA1_EN As Reflection.FieldInfo = meType.GetField("pvt_RXV_LNA1_EN", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim RXV_LNA2_EN As Reflection.FieldInfo = meType.GetField("pvt_RXV_LNA2_EN", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim RXV_PS_EN As Reflection.FieldInfo = meType.GetField("pvt_RXV_PS_EN", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim RXV_VGA_EN As Reflection.FieldInfo = meType.GetField("pvt_RXV_VGA_EN", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)

        ' One read supplies all eleven fields.
        value = ReadRegister(reg_ENV_Addr, 255) And reg_ENV_ReadCompMask

        ' For a masked word of &H0A05, TXV_DA_EN (bit 11), TXV_VGA2_EN (bit 9), RXV_LNA2_EN (bit
        ' 2) and RXV_VGA_EN (bit 0) become 1, and every other field becomes 0.
        RSV_ENV_15_13.SetValue(Me, CUShort((value And (&H7UI << 13)) >> 13))
        TXV_PA_EN.SetValue(Me, CUShort((value And (&H1UI << 12)) >> 12))
        TXV_DA_EN.SetValue(Me, CUShort((value And (&H1UI << 11)) >> 11))
        TXV_PS_EN.SetValue(Me, CUShort((value And (&H1UI << 10)) >> 10))
        TXV_VGA2_EN.SetValue(Me, CUShort((value And (&H1UI << 9)) >> 9))
        TXV_VGA1_EN.SetValue(Me, CUShort((value And (&H1UI << 8)) >> 8))
        RSV_ENV_7_4.SetValue(Me, CUShort((value And (&HFUI << 4)) >> 4))
        ' As in REG_ENH, RXV_LNA1_EN is bit 3, above RXV_LNA2_EN at bit 2.
        RXV_LNA1_EN.SetValue(Me, CUShort((value And (&H1UI << 3)) >> 3))
        RXV_LNA2_EN.SetValue(Me, CUShort((value And (&H1UI << 2)) >> 2))
        RXV_PS_EN.SetValue(Me, CUShort((value And (&H1UI << 1)) >> 1))
        RXV_VGA_EN.SetValue(Me, CUShort((value And (&H1UI << 0)) >> 0))

    End Sub
#End Region

#Region "Reg_HLUT"
    ''' <summary>
    ''' Reads REG_HLUT and unpacks it into the cached fields, using the bit layout of Write_HLUT.
    ''' The read-only RSV_HLUT is bit 15, the one bit Write_HLUT leaves free.
    ''' </summary>
    Public Overridable Sub Read_HLUT()
        ' The path is the shared one, except that one field width comes from a named constant
        ' rather than a literal.
        Dim PI As Reflection.PropertyInfo

        Dim reg_HLUT_Addr As Byte
        Dim reg_HLUT_ReadCompMask As UInt32

        Dim value As UInt32

        'REG_HLUT_ADDR
        PI = meType.GetProperty("REG_HLUT_ADDR", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        ' A missing REG_HLUT_ADDR throws NullReferenceException here, before any read.
        reg_HLUT_Addr = PI.GetValue(Me)

        'REG_HLUT_READ_COMP_MASK
        PI = meType.GetProperty("REG_HLUT_READ_COMP_MASK", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        ' Mask bits at zero clear the matching enable, pointer or flag bits in the cache.
        reg_HLUT_ReadCompMask = PI.GetValue(Me)

        ' Seven fields are looked up. HLUT_PTR's width is not written into this sub but comes from
        ' LUT_ADDRESS_MAX.
        Dim RSV_HLUT As Reflection.FieldInfo = meType.GetField("pvt_RSV_HLUT", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim HLUT_TRN As Reflection.FieldInfo = meType.GetField("pvt_HLUT_TRN", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim HLUT_PTR As Reflection.FieldInfo = meType.GetField("pvt_HLUT_PTR", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim H4_EN As Reflection.FieldInfo = meType.GetField("pvt_H4_EN", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim H3_EN As Reflection.FieldInfo = meType.GetField("pvt_H3_EN", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim H2_EN As Reflection.FieldInfo = meType.GetField("pvt_H2_EN", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim H1_EN As Reflection.FieldInfo = meType.GetField("pvt_H1_EN", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)

        ' One read supplies the pointer and the four enables together.
        value = ReadRegister(reg_HLUT_Addr, 255) And reg_HLUT_ReadCompMask

        ' RSV_HLUT and HLUT_TRN are the top two single bits, 15 and 14.
        RSV_HLUT.SetValue(Me, CUShort((value And (&H1UI << 15)) >> 15))
        HLUT_TRN.SetValue(Me, CUShort((value And (&H1UI << 14)) >> 14))
        ' The mask for HLUT_PTR is LUT_ADDRESS_MAX shifted up four bits, so the pointer starts at
        ' bit 4, just above the enables, and its width follows that constant. Changing
        ' LUT_ADDRESS_MAX changes which bits land in HLUT_PTR.
        HLUT_PTR.SetValue(Me, CUShort((value And (LUT_ADDRESS_MAX << 4)) >> 4))
        ' H4_EN down to H1_EN fill bits 3..0. For a masked low nibble of 1011, H4_EN, H2_EN and
        ' H1_EN become 1 and H3_EN becomes 0.
        H4_EN.SetValue(Me, CUShort((value And (&H1UI << 3)) >> 3))
        H3_EN.SetValue(Me, CUShort((value And (&H1UI << 2)) >> 2))
        H2_EN.SetValue(Me, CUShort((value And (&H1UI << 1)) >> 1))
        H1_EN.SetValue(Me, CUShort((value And (&H1UI << 0)) >> 0))

    End Sub
#End Region

#Region "Reg_MBIAS"
    ''' <summary>
    ''' Reads REG_MBIAS and unpacks it into the cached fields, using the bit layout of Write_MBIAS.
    ''' </summary>
    Public Overridable Sub Read_MBIAS()
        ' The lookups and the read follow the shared path; the layout below packs seven fields of
        ' mixed width.
        Dim PI As Reflection.PropertyInfo

        Dim reg_MBIAS_Addr As Byte
        Dim reg_MBIAS_ReadCompMask As UInt32

        Dim value As UInt32

        'REG_MBIAS_ADDR
        PI = meType.GetProperty("REG_MBIAS_ADDR", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        ' A missing REG_MBIAS_ADDR throws NullReferenceException here, before any read.
        reg_MBIAS_Addr = PI.GetValue(Me)

        'REG_MBIAS_READ_COMP_MASK
        PI = meType.GetProperty("REG_MBIAS_READ_COMP_MASK", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        ' Mask bits at zero clear the matching bits of whichever field owns them.
        reg_MBIAS_ReadCompMask = PI.GetValue(Me)

        ' The widths are 4, 3, 1, 3, 3, 1 and 1, which adds up to sixteen with no gaps.
        Dim SCTAT_CTRL As Reflection.FieldInfo = meType.GetField("pvt_SCTAT_CTRL", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim SCTAT_TRIM As Reflection.FieldInfo = meType.GetField("pvt_SCTAT_TRIM", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim SCTAT_EN As Reflection.FieldInfo = meType.GetField("pvt_SCTAT_EN", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim PTAT2_SLOPE As Reflection.FieldInfo = meType.GetField("pvt_PTAT2_SLOPE", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim PTADJ As Reflection.FieldInfo = meType.GetField("pvt_PTADJ", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim VBG_SEL As Reflection.FieldInfo = meType.GetField("pvt_VBG_SEL", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim MBIAS_EN As Reflection.FieldInfo = meType.GetField("pvt_MBIAS_EN", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)

        ' One read supplies all seven bias fields.
        value = ReadRegister(reg_MBIAS_Addr, 255) And reg_MBIAS_ReadCompMask

        ' For a masked word of &H5B2D the fields are SCTAT_CTRL 5, SCTAT_TRIM 5 (bits 11..9 =
        ' 101), SCTAT_EN 1, PTAT2_SLOPE 1 (bits 7..5 = 001), PTADJ 3 (bits 4..2 = 011), VBG_SEL 0
        ' and MBIAS_EN 1.
        SCTAT_CTRL.SetValue(Me, CUShort((value And (&HFUI << 12)) >> 12))
        SCTAT_TRIM.SetValue(Me, CUShort((value And (&H7UI << 9)) >> 9))
        SCTAT_EN.SetValue(Me, CUShort((value And (&H1UI << 8)) >> 8))
        ' PTAT2_SLOPE and PTADJ are both three bits wide, so each ranges from 0 to 7.
        PTAT2_SLOPE.SetValue(Me, CUShort((value And (&H7UI << 5)) >> 5))
        PTADJ.SetValue(Me, CUShort((value And (&H7UI << 2)) >> 2))
        VBG_SEL.SetValue(Me, CUShort((value And (&H1UI << 1)) >> 1))
        MBIAS_EN.SetValue(Me, CUShort((value And (&H1UI << 0)) >> 0))

    End Sub
#End Region

#Region "Reg_OTP_CTRL"
    ''' <summary>
    ''' Reads REG_OTP_CTRL and unpacks it into the cached fields, using the bit layout of
    ''' Write_OTP_CTRL. The read-only RSV_OPT_CTRL is bits 15..13, the bits Write_OTP_CTRL leaves
    ''' free.
    ''' </summary>
    Public Overridable Sub Read_OTP_CTRL()
        ' The field name RSV_OPT_CTRL is used exactly as spelled; the lookup at its GetField line
        ' has to match that spelling, ignoring case only.
        Dim PI As Reflection.PropertyInfo

        Dim reg_OTP_CTRL_Addr As Byte
        Dim reg_OTP_CTRL_ReadCompMask As UInt32

        Dim value As UInt32

        'REG_OTP_CTRL_ADDR
        PI = meType.GetProperty("REG_OTP_CTRL_ADDR", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        ' A missing REG_OTP_CTRL_ADDR throws NullReferenceException here, before any read.
        reg_OTP_CTRL_Addr = PI.GetValue(Me)

        'REG_OTP_CTRL_READ_COMP_MASK
        PI = meType.GetProperty("REG_OTP_CTRL_READ_COMP_MASK", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        ' Mask bits at zero clear the matching bits, including the OTP_PROG and OTP_READ flags.
        reg_OTP_CTRL_ReadCompMask = PI.GetValue(Me)

        ' Eight fields with widths 3, 3, 4, 1, 1, 2, 1 and 1 fill the word.
        Dim RSV_OPT_CTRL As Reflection.FieldInfo = meType.GetField("pvt_RSV_OPT_CTRL", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim OTP_WR_BIT As Reflection.FieldInfo = meType.GetField("pvt_OTP_WR_BIT", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim OTP_RW_ADDRESS As Reflection.FieldInfo = meType.GetField("pvt_OTP_RW_ADDRESS", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim OTP_PROG As Reflection.FieldInfo = meType.GetField("pvt_OTP_PROG", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim OTP_POR As Reflection.FieldInfo = meType.GetField("pvt_OTP_POR", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim OTP_CUR As Reflection.FieldInfo = meType.GetField("pvt_OTP_CUR", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim OTP_READ As Reflection.FieldInfo = meType.GetField("pvt_OTP_READ", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim OTP_EN As Reflection.FieldInfo = meType.GetField("pvt_OTP_EN", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)

        ' One read supplies the address, bit selector and control flags together.
        value = ReadRegister(reg_OTP_CTRL_Addr, 255) And reg_OTP_CTRL_ReadCompMask

        ' For a masked word of &H0C87 the fields are RSV_OPT_CTRL 0, OTP_WR_BIT 3 (bits 12..10 =
        ' 011), OTP_RW_ADDRESS 2 (bits 9..6 = 0010), OTP_PROG 0, OTP_POR 0, OTP_CUR 1, OTP_READ 1
        ' and OTP_EN 1.
        RSV_OPT_CTRL.SetValue(Me, CUShort((value And (&H7UI << 13)) >> 13))
        OTP_WR_BIT.SetValue(Me, CUShort((value And (&H7UI << 10)) >> 10))
        ' OTP_RW_ADDRESS is four bits, 9..6, so the cached address is 0 to 15.
        OTP_RW_ADDRESS.SetValue(Me, CUShort((value And (&HFUI << 6)) >> 6))
        OTP_PROG.SetValue(Me, CUShort((value And (&H1UI << 5)) >> 5))
        OTP_POR.SetValue(Me, CUShort((value And (&H1UI << 4)) >> 4))
        ' OTP_CUR is two bits, 3..2, giving 0 to 3.
        OTP_CUR.SetValue(Me, CUShort((value And (&H3UI << 2)) >> 2))
        OTP_READ.SetValue(Me, CUShort((value And (&H1UI << 1)) >> 1))
        OTP_EN.SetValue(Me, CUShort((value And (&H1UI << 0)) >> 0))

    End Sub
#End Region

#Region "Reg_PCM_CTRL"
    ''' <summary>
    ''' Reads REG_PCM_CTRL and unpacks it into the cached fields, using the bit layout of
    ''' Write_PCM_CTRL. The read-only RSV_PCM_CTRL is bits 15..7, the bits Write_PCM_CTRL leaves
    ''' free.
    ''' </summary>
    Public Overridable Sub Read_PCM_CTRL()
        ' This follows the shared path, with four fields.
        Dim PI As Reflection.PropertyInfo

        Dim reg_PCM_CTRL_Addr As Byte
        Dim reg_PCM_CTRL_ReadCompMask As UInt32

        Dim value As UInt32

        'REG_PCM_CTRL_ADDR
        PI = meType.GetProperty("REG_PCM_CTRL_ADDR", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        ' A missing REG_PCM_CTRL_ADDR throws NullReferenceException here, before any read.
        reg_PCM_CTRL_Addr = PI.GetValue(Me)

        'REG_PCM_CTRL_READ_COMP_MASK
        PI = meType.GetProperty("REG_PCM_CTRL_READ_COMP_MASK", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        ' Mask bits at zero clear the matching bits of whichever field owns them.
        reg_PCM_CTRL_ReadCompMask = PI.GetValue(Me)

        ' The widths are 9, 4, 2 and 1.
        Dim RSV_PCM_CTRL As Reflection.FieldInfo = meType.GetField("pvt_RSV_PCM_CTRL", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim PCM_CLK_DIV As Reflection.FieldInfo = meType.GetField("pvt_PCM_CLK_DIV", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim PCM_CH_SEL As Reflection.FieldInfo = meType.GetField("pvt_PCM_CH_SEL", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim PCM_START As Reflection.FieldInfo = meType.GetField("pvt_PCM_START", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)

        ' One read supplies the divider, channel select and start bit together.
        value = ReadRegister(reg_PCM_CTRL_Addr, 255) And reg_PCM_CTRL_ReadCompMask

        ' RSV_PCM_CTRL is (value And &HFF80) >> 7, so it ranges from 0 to 511. For a masked word
        ' of &H003B the fields are RSV_PCM_CTRL 0, PCM_CLK_DIV 7 (bits 6..3 = 0111), PCM_CH_SEL 1
        ' (bits 2..1 = 01) and PCM_START 1.
        RSV_PCM_CTRL.SetValue(Me, CUShort((value And (&H1FFUI << 7)) >> 7))
        PCM_CLK_DIV.SetValue(Me, CUShort((value And (&HFUI << 3)) >> 3))
        ' PCM_CH_SEL is two bits, so it caches as 0 to 3.
        PCM_CH_SEL.SetValue(Me, CUShort((value And (&H3UI << 1)) >> 1))
        PCM_START.SetValue(Me, CUShort((value And (&H1UI << 0)) >> 0))

    End Sub
#End Region

#Region "Reg_PDETH"
    ''' <summary>
    ''' Reads REG_PDETH and unpacks it into the cached fields, using the bit layout of Write_PDETH.
    ''' </summary>
    Public Overridable Sub Read_PDETH()
        ' This follows the shared path, with five fields.
        Dim PI As Reflection.PropertyInfo

        Dim reg_PDETH_Addr As Byte
        Dim reg_PDETH_ReadCompMask As UInt32

        Dim value As UInt32

        'REG_PDETH_ADDR
        PI = meType.GetProperty("REG_PDETH_ADDR", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        ' A missing REG_PDETH_ADDR throws NullReferenceException here, before any read.
        reg_PDETH_Addr = PI.GetValue(Me)

        'REG_PDETH_READ_COMP_MASK
        PI = meType.GetProperty("REG_PDETH_READ_COMP_MASK", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        ' Mask bits at zero clear the matching bits of whichever field owns them.
        reg_PDETH_ReadCompMask = PI.GetValue(Me)

        ' The widths are 8, 3, 2, 1 and 2: a reserved high byte over four control fields in the
        ' low byte.
        Dim RSV_PDETH As Reflection.FieldInfo = meType.GetField("pvt_RSV_PDETH", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim PDETH_ATEST As Reflection.FieldInfo = meType.GetField("pvt_PDETH_ATEST", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim PDETH_RANGE As Reflection.FieldInfo = meType.GetField("pvt_PDETH_RANGE", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim PDETH_AMPEN As Reflection.FieldInfo = meType.GetField("pvt_PDETH_AMPEN", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim SW_BIAS_H As Reflection.FieldInfo = meType.GetField("pvt_SW_BIAS_H", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)

        ' One read per call.
        value = ReadRegister(reg_PDETH_Addr, 255) And reg_PDETH_ReadCompMask

        ' For a masked word of &H00B6 the fields are RSV_PDETH 0, PDETH_ATEST 5 (bits 7..5 = 101),
        ' PDETH_RANGE 2 (bits 4..3 = 10), PDETH_AMPEN 1 and SW_BIAS_H 2 (bits 1..0 = 10).
        RSV_PDETH.SetValue(Me, CUShort((value And (&HFFUI << 8)) >> 8))
        PDETH_ATEST.SetValue(Me, CUShort((value And (&H7UI << 5)) >> 5))
        PDETH_RANGE.SetValue(Me, CUShort((value And (&H3UI << 3)) >> 3))
        PDETH_AMPEN.SetValue(Me, CUShort((value And (&H1UI << 2)) >> 2))
        ' SW_BIAS_H takes the two lowest bits, with no shift.
        SW_BIAS_H.SetValue(Me, CUShort((value And (&H3UI << 0)) >> 0))

    End Sub
#End Region

#Region "Reg_PDETV"
    ''' <summary>
    ''' Reads REG_PDETV and unpacks it into the cached fields, using the bit layout of Write_PDETV.
    ''' </summary>
    Public Overridable Sub Read_PDETV()
        ' Same layout as Read_PDETH, using the PDETV fields.
        Dim PI As Reflection.PropertyInfo

        Dim reg_PDETV_Addr As Byte
        Dim reg_PDETV_ReadCompMask As UInt32

        Dim value As UInt32

        'REG_PDETV_ADDR
        PI = meType.GetProperty("REG_PDETV_ADDR", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        ' A missing REG_PDETV_ADDR throws NullReferenceException here, before any read.
        reg_PDETV_Addr = PI.GetValue(Me)

        'REG_PDETV_READ_COMP_MASK
        PI = meType.GetProperty("REG_PDETV_READ_COMP_MASK", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        ' Mask bits at zero clear the matching bits of whichever field owns them.
        reg_PDETV_ReadCompMask = PI.GetValue(Me)

        ' The widths are 8, 3, 2, 1 and 2, the same as in REG_PDETH.
        Dim RSV_PDETV As Reflection.FieldInfo = meType.GetField("pvt_RSV_PDETV", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim PDETV_ATEST As Reflection.FieldInfo = meType.GetField("pvt_PDETV_ATEST", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim PDETV_RANGE As Reflection.FieldInfo = meType.GetField("pvt_PDETV_RANGE", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim PDETV_AMPEN As Reflection.FieldInfo = meType.GetField("pvt_PDETV_AMPEN", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim SW_BIAS_V As Reflection.FieldInfo = meType.GetField("pvt_SW_BIAS_V", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)

        ' One read per call.
        value = ReadRegister(reg_PDETV_Addr, 255) And reg_PDETV_ReadCompMask

        ' For a masked word of &H4A6D the fields are RSV_PDETV 74 (&H4A), PDETV_ATEST 3,
        ' PDETV_RANGE 1 (bits 4..3 = 01), PDETV_AMPEN 1 and SW_BIAS_V 1.
        RSV_PDETV.SetValue(Me, CUShort((value And (&HFFUI << 8)) >> 8))
        PDETV_ATEST.SetValue(Me, CUShort((value And (&H7UI << 5)) >> 5))
        PDETV_RANGE.SetValue(Me, CUShort((value And (&H3UI << 3)) >> 3))
        PDETV_AMPEN.SetValue(Me, CUShort((value And (&H1UI << 2)) >> 2))
        SW_BIAS_V.SetValue(Me, CUShort((value And (&H3UI << 0)) >> 0))

    End Sub
#End Region

#Region "Reg_RXH_BIAS"
    ''' <summary>
    ''' Reads REG_RXH_BIAS_n for the channel given and unpacks it into the cached fields, using the
    ''' bit layout of Write_RXH_BIAS.
    ''' </summary>
    Public Overridable Sub Read_RXH_BIAS(ByRef channel As Byte)
        ' Names are built from channel, so one sub serves every REG_RXH_BIAS_n register and its
        ' own set of fields.
        Dim PI As Reflection.PropertyInfo

        Dim reg_RXH_BIAS_Addr As Byte
        Dim reg_RXH_BIAS_ReadCompMask As UInt32

        Dim value As UInt32

        'REG_RXH_BIAS_n_ADDR
        PI = meType.GetProperty(String.Format("REG_RXH_BIAS_{0}_ADDR", channel), Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        ' String.Format writes channel in plain decimal, so channel 2 looks up
        ' REG_RXH_BIAS_2_ADDR. A channel with no such property leaves PI as Nothing, and this line
        ' throws NullReferenceException before the read.
        reg_RXH_BIAS_Addr = PI.GetValue(Me)

        'REG_RXH_BIAS_n_READ_COMP_MASK
        PI = meType.GetProperty(String.Format("REG_RXH_BIAS_{0}_READ_COMP_MASK", channel), Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        ' Each channel has its own mask property.
        reg_RXH_BIAS_ReadCompMask = PI.GetValue(Me)

        ' All three field names carry the channel number, so reading one channel never disturbs
        ' another channel's cached bias. channel is passed ByRef but never assigned, so the
        ' caller's value is unchanged.
        Dim RSV_RXH_BIAS As Reflection.FieldInfo = meType.GetField(String.Format("pvt_RSV_RXH_BIAS_{0}", channel), Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim RXH_GAIN_MODE As Reflection.FieldInfo = meType.GetField(String.Format("pvt_RXH_GAIN_MODE_{0}", channel), Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim RXH_CH_BIAS As Reflection.FieldInfo = meType.GetField(String.Format("pvt_RXH_CH_BIAS_{0}", channel), Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)

        ' One read per channel per call.
        value = ReadRegister(reg_RXH_BIAS_Addr, 255) And reg_RXH_BIAS_ReadCompMask

        ' RSV_RXH_BIAS_n is twelve bits, 15..4, ranging from 0 to 4095. For a masked word of
        ' &H000D the fields are RSV 0, RXH_GAIN_MODE_n 1 (bit 3) and RXH_CH_BIAS_n 5 (bits 2..0 =
        ' 101).
        RSV_RXH_BIAS.SetValue(Me, CUShort((value And (&HFFFUI << 4)) >> 4))
        RXH_GAIN_MODE.SetValue(Me, CUShort((value And (&H1UI << 3)) >> 3))
        RXH_CH_BIAS.SetValue(Me, CUShort((value And (&H7UI << 0)) >> 0))

    End Sub
#End Region

#Region "Reg_RXH_LNA"
    ''' <summary>
    ''' Reads REG_RXH_LNA and unpacks it into the cached fields, using the bit layout of
    ''' Write_RXH_LNA.
    ''' </summary>
    Public Overridable Sub Read_RXH_LNA()
        ' This follows the shared path, with seven fields.
        Dim PI As Reflection.PropertyInfo

        Dim reg_RXH_LNA_Addr As Byte
        Dim reg_RXH_LNA_ReadCompMask As UInt32

        Dim value As UInt32

        'REG_RXH_LNA_ADDR
        PI = meType.GetProperty("REG_RXH_LNA_ADDR", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        ' A missing REG_RXH_LNA_ADDR throws NullReferenceException here, before any read.
        reg_RXH_LNA_Addr = PI.GetValue(Me)

        'REG_RXH_LNA_READ_COMP_MASK
        PI = meType.GetProperty("REG_RXH_LNA_READ_COMP_MASK", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        ' Mask bits at zero clear the matching bits of whichever field owns them.
        reg_RXH_LNA_ReadCompMask = PI.GetValue(Me)

        ' The widths are 4, 1, 3, 1, 4, 2 and 1, which adds up to sixteen.
        Dim RSV_RXH_LNA As Reflection.FieldInfo = meType.GetField("pvt_RSV_RXH_LNA", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim RXH_LNA2_PT As Reflection.FieldInfo = meType.GetField("pvt_RXH_LNA2_PT", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim RXH_LNA2_BIAS As Reflection.FieldInfo = meType.GetField("pvt_RXH_LNA2_BIAS", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim RXH_LNA1_PT As Reflection.FieldInfo = meType.GetField("pvt_RXH_LNA1_PT", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim RXH_LNA1_BIAS As Reflection.FieldInfo = meType.GetField("pvt_RXH_LNA1_BIAS", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim RXH_LINMODE As Reflection.FieldInfo = meType.GetField("pvt_RXH_LINMODE", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim RXH_LINMODE_EXTPINEN As Reflection.FieldInfo = meType.GetField("pvt_RXH_LINMODE_EXTPINEN", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)

        ' One read supplies both LNA stages' settings together.
        value = ReadRegister(reg_RXH_LNA_Addr, 255) And reg_RXH_LNA_ReadCompMask

        ' For a masked word of &H0ABD the fields are RSV_RXH_LNA 0, RXH_LNA2_PT 1, RXH_LNA2_BIAS 2
        ' (bits 10..8 = 010), RXH_LNA1_PT 1, RXH_LNA1_BIAS 7 (bits 6..3 = 0111), RXH_LINMODE 2
        ' (bits 2..1 = 10) and RXH_LINMODE_EXTPINEN 1.
        RSV_RXH_LNA.SetValue(Me, CUShort((value And (&HFUI << 12)) >> 12))
        RXH_LNA2_PT.SetValue(Me, CUShort((value And (&H1UI << 11)) >> 11))
        RXH_LNA2_BIAS.SetValue(Me, CUShort((value And (&H7UI << 8)) >> 8))
        RXH_LNA1_PT.SetValue(Me, CUShort((value And (&H1UI << 7)) >> 7))
        ' RXH_LNA1_BIAS is four bits, 6..3, ranging from 0 to 15, while RXH_LNA2_BIAS is only
        ' three bits, 0 to 7.
        RXH_LNA1_BIAS.SetValue(Me, CUShort((value And (&HFUI << 3)) >> 3))
        RXH_LINMODE.SetValue(Me, CUShort((value And (&H3UI << 1)) >> 1))
        RXH_LINMODE_EXTPINEN.SetValue(Me, CUShort((value And (&H1UI << 0)) >> 0))

    End Sub
#End Region

#Region "Reg_RXH_PS_VGA"
    ''' <summary>
    ''' Reads REG_RXH_PS_VGA and unpacks it into the cached fields, using the bit layout of
    ''' Write_RXH_PS_VGA.
    ''' </summary>
    Public Overridable Sub Read_RXH_PS_VGA()
        ' This follows the shared path, with seven fields including two reserved groups.
        Dim PI As Reflection.PropertyInfo

        Dim reg_RXH_PS_VGA_Addr As Byte
        Dim reg_RXH_PS_VGA_ReadCompMask As UInt32

        Dim value As UInt32

        'REG_RXH_PS_VGA_ADDR
        PI = meType.GetProperty("REG_RXH_PS_VGA_ADDR", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        ' A missing REG_RXH_PS_VGA_ADDR throws NullReferenceException here, before any read.
        reg_RXH_PS_VGA_Addr = PI.GetValue(Me)

        'REG_RXH_PS_VGA_READ_COMP_MASK
        PI = meType.GetProperty("REG_RXH_PS_VGA_READ_COMP_MASK", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        ' Mask bits at zero clear the matching bits of whichever field owns them.
        reg_RXH_PS_VGA_ReadCompMask = PI.GetValue(Me)

        ' The widths are 5, 1, 3, 2, 1, 1 and 3. The reserved RSV_RXH_6_5 sits between the VGA and
        ' phase-shifter groups.
        Dim RSV_RXH_PS_VGA As Reflection.FieldInfo = meType.GetField("pvt_RSV_RXH_PS_VGA", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim RXH_VGA_PT As Reflection.FieldInfo = meType.GetField("pvt_RXH_VGA_PT", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim RXH_VGA_BIAS As Reflection.FieldInfo = meType.GetField("pvt_RXH_VGA_BIAS", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim RSV_RXH_6_5 As Reflection.FieldInfo = meType.GetField("pvt_RSV_RXH_6_5", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim RXH_PS_CORR As Reflection.FieldInfo = meType.GetField("pvt_RXH_PS_CORR", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim RXH_PS_PT As Reflection.FieldInfo = meType.GetField("pvt_RXH_PS_PT", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim RXH_PS_BIAS As Reflection.FieldInfo = meType.GetField("pvt_RXH_PS_BIAS", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)

        ' One read supplies both the VGA and the phase-shifter settings.
        value = ReadRegister(reg_RXH_PS_VGA_Addr, 255) And reg_RXH_PS_VGA_ReadCompMask

        ' For a masked word of &H05DA the fields are RSV_RXH_PS_VGA 0, RXH_VGA_PT 1, RXH_VGA_BIAS
        ' 3 (bits 9..7 = 011), RSV_RXH_6_5 2, RXH_PS_CORR 1, RXH_PS_PT 1 and RXH_PS_BIAS 2.
        RSV_RXH_PS_VGA.SetValue(Me, CUShort((value And (&H1FUI << 11)) >> 11))
        RXH_VGA_PT.SetValue(Me, CUShort((value And (&H1UI << 10)) >> 10))
        RXH_VGA_BIAS.SetValue(Me, CUShort((value And (&H7UI << 7)) >> 7))
        ' RSV_RXH_6_5 is read as a two-bit value from 0 to 3, even though it lies inside the word.
        RSV_RXH_6_5.SetValue(Me, CUShort((value And (&H3UI << 5)) >> 5))
        RXH_PS_CORR.SetValue(Me, CUShort((value And (&H1UI << 4)) >> 4))
        RXH_PS_PT.SetValue(Me, CUShort((value And (&H1UI << 3)) >> 3))
        RXH_PS_BIAS.SetValue(Me, CUShort((value And (&H7UI << 0)) >> 0))

    End Sub
#End Region

#Region "Reg_RXH_SET"
    ''' <summary>
    ''' Reads REG_RXH_SET_n for the channel given and unpacks it into the cached fields, using the
    ''' bit layout of Write_RXH_SET. Write_RXH_SET puts the gain in bits 7..0 (GAIN_CTRL_n bits
    ''' 7..2, RXH_GAIN_CORR bits 1..0) and the phase byte in bits 15..8, with RXH_PHASE_CORR shifted
    ''' to its bits 7..6 (word bits 15..14), so PHASE_CTRL_n is bits 13..8. GAIN_CTRL_n keeps its
    ''' bits in place, as the write takes it unshifted. The table index RXH_VGA_LUT_VALUE_n is not
    ''' in the register and is left as it is.
    ''' </summary>
    Public Overridable Sub Read_RXH_SET(ByRef channel As Byte)
        ' This sub mixes fields whose names carry the channel number with fields whose names do
        ' not; see the lookups below.
        Dim PI As Reflection.PropertyInfo

        Dim reg_RXH_SET_Addr As Byte
        Dim reg_RXH_SET_ReadCompMask As UInt32

        Dim value As UInt32

        'REG_RXH_SET_n_ADDR
        PI = meType.GetProperty(String.Format("REG_RXH_SET_{0}_ADDR", channel), Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        ' String.Format builds REG_RXH_SET_n_ADDR from channel in decimal. An unknown channel
        ' leaves PI as Nothing, and this line throws NullReferenceException before the read.
        reg_RXH_SET_Addr = PI.GetValue(Me)

        'REG_RXH_SET_n_READ_COMP_MASK
        PI = meType.GetProperty(String.Format("REG_RXH_SET_{0}_READ_COMP_MASK", channel), Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        ' Each channel's mask is looked up separately.
        reg_RXH_SET_ReadCompMask = PI.GetValue(Me)

        ' The names of RXH_PHASE_CORR and RXH_GAIN_CORR carry no channel number, so every
        ' channel's read writes the same two fields. After reading channel 1 and then channel 2,
        ' they hold channel 2's bits.
        Dim RXH_PHASE_CORR As Reflection.FieldInfo = meType.GetField("pvt_RXH_PHASE_CORR", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        ' RXH_PHASE_CTRL_n and RXH_GAIN_CTRL_n are per channel, so these keep separate values for
        ' each channel.
        Dim RXH_PHASE_CTRL As Reflection.FieldInfo = meType.GetField(String.Format("pvt_RXH_PHASE_CTRL_{0}", channel), Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim RXH_GAIN_CTRL As Reflection.FieldInfo = meType.GetField(String.Format("pvt_RXH_GAIN_CTRL_{0}", channel), Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim RXH_GAIN_CORR As Reflection.FieldInfo = meType.GetField("pvt_RXH_GAIN_CORR", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)

        ' One read supplies both the phase byte and the gain byte.
        value = ReadRegister(reg_RXH_SET_Addr, 255) And reg_RXH_SET_ReadCompMask

        ' For a masked word of &HC9B7 the fields are RXH_PHASE_CORR 3 (bits 15..14),
        ' RXH_PHASE_CTRL_n 9 (bits 13..8 = 001001), RXH_GAIN_CTRL_n &HB4 (180) and RXH_GAIN_CORR
        ' 3.
        RXH_PHASE_CORR.SetValue(Me, CUShort((value And (&H3UI << 14)) >> 14))
        RXH_PHASE_CTRL.SetValue(Me, CUShort((value And (&H3FUI << 8)) >> 8))
        ' Masking with &HFC and no shift makes RXH_GAIN_CTRL_n a multiple of 4 between 0 and 252.
        ' It shares no bits with RXH_GAIN_CORR, so RXH_GAIN_CTRL_n Or RXH_GAIN_CORR gives back the
        ' original low byte.
        RXH_GAIN_CTRL.SetValue(Me, CUShort((value And (&HFCUI << 0)) >> 0))
        RXH_GAIN_CORR.SetValue(Me, CUShort((value And (&H3UI << 0)) >> 0))

    End Sub
#End Region

#Region "Reg_RXH_SPARE1"
    ''' <summary>
    ''' Reads REG_RXH_SPARE1 and unpacks it into the cached fields, using the bit layout of
    ''' Write_RXH_SPARE1.
    ''' </summary>
    Public Overridable Sub Read_RXH_SPARE1()
        ' This spare register has a single field, so there is one field lookup and one extraction.
        Dim PI As Reflection.PropertyInfo

        Dim reg_RXH_SPARE1_Addr As Byte
        Dim reg_RXH_SPARE1_ReadCompMask As UInt32

        Dim value As UInt32

        'REG_RXH_SPARE1_ADDR
        PI = meType.GetProperty("REG_RXH_SPARE1_ADDR", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        ' A missing REG_RXH_SPARE1_ADDR throws NullReferenceException here, before any read.
        reg_RXH_SPARE1_Addr = PI.GetValue(Me)

        'REG_RXH_SPARE1_READ_COMP_MASK
        PI = meType.GetProperty("REG_RXH_SPARE1_READ_COMP_MASK", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        ' Since the one field spans all sixteen bits, this mask alone decides which bits of it can
        ' be nonzero.
        reg_RXH_SPARE1_ReadCompMask = PI.GetValue(Me)

        Dim RSV_RXH_SPARE1 As Reflection.FieldInfo = meType.GetField("pvt_RSV_RXH_SPARE1", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)

        ' One read per call.
        value = ReadRegister(reg_RXH_SPARE1_Addr, 255) And reg_RXH_SPARE1_ReadCompMask

        ' The &HFFFF mask with a shift of 0 keeps the word as read and drops anything above bit
        ' 15, so a masked &H8001 caches as 32769.
        RSV_RXH_SPARE1.SetValue(Me, CUShort((value And (&HFFFFUI << 0)) >> 0))

    End Sub
#End Region

#Region "Reg_RXH_SPARE2"
    ''' <summary>
    ''' Reads REG_RXH_SPARE2 and unpacks it into the cached fields, using the bit layout of
    ''' Write_RXH_SPARE2.
    ''' </summary>
    Public Overridable Sub Read_RXH_SPARE2()
        ' This is another single-field spare register, the same as Read_RXH_SPARE1 except for its
        ' name.
        Dim PI As Reflection.PropertyInfo

        Dim reg_RXH_SPARE2_Addr As Byte
        Dim reg_RXH_SPARE2_ReadCompMask As UInt32

        Dim value As UInt32

        'REG_RXH_SPARE2_ADDR
        PI = meType.GetProperty("REG_RXH_SPARE2_ADDR", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        ' A missing REG_RXH_SPARE2_ADDR throws NullReferenceException here, before any read.
        reg_RXH_SPARE2_Addr = PI.GetValue(Me)

        'REG_RXH_SPARE2_READ_COMP_MASK
        PI = meType.GetProperty("REG_RXH_SPARE2_READ_COMP_MASK", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        ' This mask alone decides which of the sixteen bits can be nonzero.
        reg_RXH_SPARE2_ReadCompMask = PI.GetValue(Me)

        Dim RSV_RXH_SPARE2 As Reflection.FieldInfo = meType.GetField("pvt_RSV_RXH_SPARE2", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)

        ' One read per call.
        value = ReadRegister(reg_RXH_SPARE2_Addr, 255) And reg_RXH_SPARE2_ReadCompMask

        ' The whole masked word is kept as read, 0 to 65535.
        RSV_RXH_SPARE2.SetValue(Me, CUShort((value And (&HFFFFUI << 0)) >> 0))

    End Sub
#End Region

#Region "Reg_RXV_BIAS"
    ''' <summary>
    ''' Reads REG_RXV_BIAS_n for the channel given and unpacks it into the cached fields, using the
    ''' bit layout of Write_RXV_BIAS.
    ''' </summary>
    Public Overridable Sub Read_RXV_BIAS(ByRef channel As Byte)
        ' Names are built from channel, as in Read_RXH_BIAS, so one sub covers every
        ' REG_RXV_BIAS_n register.
        Dim PI As Reflection.PropertyInfo

        Dim reg_RXV_BIAS_Addr As Byte
        Dim reg_RXV_BIAS_ReadCompMask As UInt32

        Dim value As UInt32

        'REG_RXV_BIAS_n_ADDR
        PI = meType.GetProperty(String.Format("REG_RXV_BIAS_{0}_ADDR", channel), Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        ' An unknown channel leaves PI as Nothing, and this line throws NullReferenceException
        ' before the read.
        reg_RXV_BIAS_Addr = PI.GetValue(Me)

        'REG_RXV_BIAS_n_READ_COMP_MASK
        PI = meType.GetProperty(String.Format("REG_RXV_BIAS_{0}_READ_COMP_MASK", channel), Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        ' Each channel's mask comes from its own property.
        reg_RXV_BIAS_ReadCompMask = PI.GetValue(Me)

        ' All three fields are per channel. channel is passed ByRef but never assigned, so the
        ' caller's value stays as it is.
        Dim RSV_RXV_BIAS As Reflection.FieldInfo = meType.GetField(String.Format("pvt_RSV_RXV_BIAS_{0}", channel), Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim RXV_GAIN_MODE As Reflection.FieldInfo = meType.GetField(String.Format("pvt_RXV_GAIN_MODE_{0}", channel), Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim RXV_CH_BIAS As Reflection.FieldInfo = meType.GetField(String.Format("pvt_RXV_CH_BIAS_{0}", channel), Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)

        ' One read per channel per call.
        value = ReadRegister(reg_RXV_BIAS_Addr, 255) And reg_RXV_BIAS_ReadCompMask

        ' For a masked word of &H00FA the fields are RSV_RXV_BIAS_n 15 (bits 15..4 = &H00F),
        ' RXV_GAIN_MODE_n 1 and RXV_CH_BIAS_n 2 (bits 2..0 = 010).
        RSV_RXV_BIAS.SetValue(Me, CUShort((value And (&HFFFUI << 4)) >> 4))
        RXV_GAIN_MODE.SetValue(Me, CUShort((value And (&H1UI << 3)) >> 3))
        RXV_CH_BIAS.SetValue(Me, CUShort((value And (&H7UI << 0)) >> 0))

    End Sub
#End Region

#Region "Reg_RXV_LNA"
    ''' <summary>
    ''' Reads REG_RXV_LNA and unpacks it into the cached fields, using the bit layout of
    ''' Write_RXV_LNA.
    ''' </summary>
    Public Overridable Sub Read_RXV_LNA()
        ' This has the same layout as Read_RXH_LNA, using the RXV_ fields.
        Dim PI As Reflection.PropertyInfo

        Dim reg_RXV_LNA_Addr As Byte
        Dim reg_RXV_LNA_ReadCompMask As UInt32

        Dim value As UInt32

        'REG_RXV_LNA_ADDR
        PI = meType.GetProperty("REG_RXV_LNA_ADDR", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        ' A missing REG_RXV_LNA_ADDR throws NullReferenceException here, before any read.
        reg_RXV_LNA_Addr = PI.GetValue(Me)

        'REG_RXV_LNA_READ_COMP_MASK
        PI = meType.GetProperty("REG_RXV_LNA_READ_COMP_MASK", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        ' Mask bits at zero clear the matching bits of whichever field owns them.
        reg_RXV_LNA_ReadCompMask = PI.GetValue(Me)

        ' The widths are 4, 1, 3, 1, 4, 2 and 1, matching REG_RXH_LNA.
        Dim RSV_RXV_LNA As Reflection.FieldInfo = meType.GetField("pvt_RSV_RXV_LNA", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim RXV_LNA2_PT As Reflection.FieldInfo = meType.GetField("pvt_RXV_LNA2_PT", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim RXV_LNA2_BIAS As Reflection.FieldInfo = meType.GetField("pvt_RXV_LNA2_BIAS", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim RXV_LNA1_PT As Reflection.FieldInfo = meType.GetField("pvt_RXV_LNA1_PT", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim RXV_LNA1_BIAS As Reflection.FieldInfo = meType.GetField("pvt_RXV_LNA1_BIAS", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim RXV_LINMODE As Reflection.FieldInfo = meType.GetField("pvt_RXV_LINMODE", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim RXV_LINMODE_EXTPINEN As Reflection.FieldInfo = meType.GetField("pvt_RXV_LINMODE_EXTPINEN", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)

        ' One read supplies both LNA stages' settings together.
        value = ReadRegister(reg_RXV_LNA_Addr, 255) And reg_RXV_LNA_ReadCompMask

        ' For a masked word of &H5463 the fields are RSV_RXV_LNA 5, RXV_LNA2_PT 0, RXV_LNA2_BIAS
        ' 4, RXV_LNA1_PT 0, RXV_LNA1_BIAS 12 (bits 6..3 = 1100), RXV_LINMODE 1 (bits 2..1 = 01)
        ' and RXV_LINMODE_EXTPINEN 1.
        RSV_RXV_LNA.SetValue(Me, CUShort((value And (&HFUI << 12)) >> 12))
        RXV_LNA2_PT.SetValue(Me, CUShort((value And (&H1UI << 11)) >> 11))
        RXV_LNA2_BIAS.SetValue(Me, CUShort((value And (&H7UI << 8)) >> 8))
        RXV_LNA1_PT.SetValue(Me, CUShort((value And (&H1UI << 7)) >> 7))
        RXV_LNA1_BIAS.SetValue(Me, CUShort((value And (&HFUI << 3)) >> 3))
        RXV_LINMODE.SetValue(Me, CUShort((value And (&H3UI << 1)) >> 1))
        RXV_LINMODE_EXTPINEN.SetValue(Me, CUShort((value And (&H1UI << 0)) >> 0))

    End Sub
#End Region

#Region "Reg_RXV_PS_VGA"
    ''' <summary>
    ''' Reads REG_RXV_PS_VGA and unpacks it into the cached fields, using the bit layout of
    ''' Write_RXV_PS_VGA.
    ''' </summary>
    Public Overridable Sub Read_RXV_PS_VGA()
        ' This has the same layout as Read_RXH_PS_VGA, using the RXV_ fields.
        Dim PI As Reflection.PropertyInfo

        Dim reg_RXV_PS_VGA_Addr As Byte
        Dim reg_RXV_PS_VGA_ReadCompMask As UInt32

        Dim value As UInt32

        'REG_RXV_PS_VGA_ADDR
        PI = meType.GetProperty("REG_RXV_PS_VGA_ADDR", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        ' A missing REG_RXV_PS_VGA_ADDR throws NullReferenceException here, before any read.
        reg_RXV_PS_VGA_Addr = PI.GetValue(Me)

        'REG_RXV_PS_VGA_READ_COMP_MASK
        PI = meType.GetProperty("REG_RXV_PS_VGA_READ_COMP_MASK", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        ' Mask bits at zero clear the matching bits of whichever field owns them.
        reg_RXV_PS_VGA_ReadCompMask = PI.GetValue(Me)

        ' The widths are 5, 1, 3, 2, 1, 1 and 3, with RSV_RXV_6_5 between the VGA and
        ' phase-shifter groups.
        Dim RSV_RXV_PS_VGA As Reflection.FieldInfo = meType.GetField("pvt_RSV_RXV_PS_VGA", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim RXV_VGA_PT As Reflection.FieldInfo = meType.GetField("pvt_RXV_VGA_PT", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim RXV_VGA_BIAS As Reflection.FieldInfo = meType.GetField("pvt_RXV_VGA_BIAS", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim RSV_RXV_6_5 As Reflection.FieldInfo = meType.GetField("pvt_RSV_RXV_6_5", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim RXV_PS_CORR As Reflection.FieldInfo = meType.GetField("pvt_RXV_PS_CORR", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim RXV_PS_PT As Reflection.FieldInfo = meType.GetField("pvt_RXV_PS_PT", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim RXV_PS_BIAS As Reflection.FieldInfo = meType.GetField("pvt_RXV_PS_BIAS", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)

        ' One read per call.
        value = ReadRegister(reg_RXV_PS_VGA_Addr, 255) And reg_RXV_PS_VGA_ReadCompMask

        ' For a masked word of &HF8A7 the fields are RSV_RXV_PS_VGA 31 (bits 15..11 all set),
        ' RXV_VGA_PT 0, RXV_VGA_BIAS 1, RSV_RXV_6_5 1, RXV_PS_CORR 0, RXV_PS_PT 0 and RXV_PS_BIAS
        ' 7.
        RSV_RXV_PS_VGA.SetValue(Me, CUShort((value And (&H1FUI << 11)) >> 11))
        RXV_VGA_PT.SetValue(Me, CUShort((value And (&H1UI << 10)) >> 10))
        RXV_VGA_BIAS.SetValue(Me, CUShort((value And (&H7UI << 7)) >> 7))
        RSV_RXV_6_5.SetValue(Me, CUShort((value And (&H3UI << 5)) >> 5))
        RXV_PS_CORR.SetValue(Me, CUShort((value And (&H1UI << 4)) >> 4))
        RXV_PS_PT.SetValue(Me, CUShort((value And (&H1UI << 3)) >> 3))
        RXV_PS_BIAS.SetValue(Me, CUShort((value And (&H7UI << 0)) >> 0))

    End Sub
#End Region

#Region "Reg_RXV_SET"
    ''' <summary>
    ''' Reads REG_RXV_SET_n for the channel given and unpacks it into the cached fields, using the
    ''' bit layout of Write_RXV_SET. Write_RXV_SET puts the gain in bits 7..0 (GAIN_CTRL_n bits
    ''' 7..2, RXV_GAIN_CORR bits 1..0) and the phase byte in bits 15..8, with RXV_PHASE_CORR shifted
    ''' to its bits 7..6 (word bits 15..14), so PHASE_CTRL_n is bits 13..8. GAIN_CTRL_n keeps its
    ''' bits in place, as the write takes it unshifted. The table index RXV_VGA_LUT_VALUE_n is not
    ''' in the register and is left as it is.
    ''' </summary>
    Public Overridable Sub Read_RXV_SET(ByRef channel As Byte)
        ' Per-channel and shared fields are mixed here, as in Read_RXH_SET.
        Dim PI As Reflection.PropertyInfo

        Dim reg_RXV_SET_Addr As Byte
        Dim reg_RXV_SET_ReadCompMask As UInt32

        Dim value As UInt32

        'REG_RXV_SET_n_ADDR
        PI = meType.GetProperty(String.Format("REG_RXV_SET_{0}_ADDR", channel), Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        ' An unknown channel leaves PI as Nothing, and this line throws NullReferenceException
        ' before the read.
        reg_RXV_SET_Addr = PI.GetValue(Me)

        'REG_RXV_SET_n_READ_COMP_MASK
        PI = meType.GetProperty(String.Format("REG_RXV_SET_{0}_READ_COMP_MASK", channel), Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        ' Each channel's mask is looked up separately.
        reg_RXV_SET_ReadCompMask = PI.GetValue(Me)

        ' RXV_PHASE_CORR and RXV_GAIN_CORR have no channel number in their names, so the most
        ' recent channel read decides their cached values for every channel.
        Dim RXV_PHASE_CORR As Reflection.FieldInfo = meType.GetField("pvt_RXV_PHASE_CORR", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        ' The phase and gain control fields are per channel.
        Dim RXV_PHASE_CTRL As Reflection.FieldInfo = meType.GetField(String.Format("pvt_RXV_PHASE_CTRL_{0}", channel), Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim RXV_GAIN_CTRL As Reflection.FieldInfo = meType.GetField(String.Format("pvt_RXV_GAIN_CTRL_{0}", channel), Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim RXV_GAIN_CORR As Reflection.FieldInfo = meType.GetField("pvt_RXV_GAIN_CORR", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)

        ' One read supplies both the phase byte and the gain byte.
        value = ReadRegister(reg_RXV_SET_Addr, 255) And reg_RXV_SET_ReadCompMask

        ' For a masked word of &H3F02 the fields are RXV_PHASE_CORR 0, RXV_PHASE_CTRL_n 63 (bits
        ' 13..8 all set), RXV_GAIN_CTRL_n 0 (&H02 And &HFC) and RXV_GAIN_CORR 2.
        RXV_PHASE_CORR.SetValue(Me, CUShort((value And (&H3UI << 14)) >> 14))
        RXV_PHASE_CTRL.SetValue(Me, CUShort((value And (&H3FUI << 8)) >> 8))
        ' RXV_GAIN_CTRL_n stays in place within the low byte and is always a multiple of 4;
        ' together with RXV_GAIN_CORR it rebuilds the low byte exactly.
        RXV_GAIN_CTRL.SetValue(Me, CUShort((value And (&HFCUI << 0)) >> 0))
        RXV_GAIN_CORR.SetValue(Me, CUShort((value And (&H3UI << 0)) >> 0))

    End Sub
#End Region

#Region "Reg_RXV_SPARE1"
    ''' <summary>
    ''' Reads REG_RXV_SPARE1 and unpacks it into the cached fields, using the bit layout of
    ''' Write_RXV_SPARE1.
    ''' </summary>
    Public Overridable Sub Read_RXV_SPARE1()
        ' This is a single-field spare register, handled like the other SPARE reads.
        Dim PI As Reflection.PropertyInfo

        Dim reg_RXV_SPARE1_Addr As Byte
        Dim reg_RXV_SPARE1_ReadCompMask As UInt32

        Dim value As UInt32

        'REG_RXV_SPARE1_ADDR
        PI = meType.GetProperty("REG_RXV_SPARE1_ADDR", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        ' A missing REG_RXV_SPARE1_ADDR throws NullReferenceException here, before any read.
        reg_RXV_SPARE1_Addr = PI.GetValue(Me)

        'REG_RXV_SPARE1_READ_COMP_MASK
        PI = meType.GetProperty("REG_RXV_SPARE1_READ_COMP_MASK", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        ' This mask alone decides which of the sixteen bits can be nonzero.
        reg_RXV_SPARE1_ReadCompMask = PI.GetValue(Me)

        Dim RSV_RXV_SPARE1 As Reflection.FieldInfo = meType.GetField("pvt_RSV_RXV_SPARE1", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)

        ' One read per call.
        value = ReadRegister(reg_RXV_SPARE1_Addr, 255) And reg_RXV_SPARE1_ReadCompMask

        ' The whole masked word is kept, 0 to 65535; bits above 15 are dropped by the &HFFFF.
        RSV_RXV_SPARE1.SetValue(Me, CUShort((value And (&HFFFFUI << 0)) >> 0))

    End Sub
#End Region

#Region "Reg_RXV_SPARE2"
    ''' <summary>
    ''' Reads REG_RXV_SPARE2 and unpacks it into the cached fields, using the bit layout of
    ''' Write_RXV_SPARE2.
    ''' </summary>
    Public Overridable Sub Read_RXV_SPARE2()
        ' This is a single-field spare register, the same as Read_RXV_SPARE1 except for its name.
        Dim PI As Reflection.PropertyInfo

        Dim reg_RXV_SPARE2_Addr As Byte
        Dim reg_RXV_SPARE2_ReadCompMask As UInt32

        Dim value As UInt32

        'REG_RXV_SPARE2_ADDR
        PI = meType.GetProperty("REG_RXV_SPARE2_ADDR", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        ' A missing REG_RXV_SPARE2_ADDR throws NullReferenceException here, before any read.
        reg_RXV_SPARE2_Addr = PI.GetValue(Me)

        'REG_RXV_SPARE2_READ_COMP_MASK
        PI = meType.GetProperty("REG_RXV_SPARE2_READ_COMP_MASK", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        ' This mask alone decides which of the sixteen bits can be nonzero.
        reg_RXV_SPARE2_ReadCompMask = PI.GetValue(Me)

        Dim RSV_RXV_SPARE2 As Reflection.FieldInfo = meType.GetField("pvt_RSV_RXV_SPARE2", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)

        ' One read per call.
        value = ReadRegister(reg_RXV_SPARE2_Addr, 255) And reg_RXV_SPARE2_ReadCompMask

        ' The whole masked word is cached as one UShort.
        RSV_RXV_SPARE2.SetValue(Me, CUShort((value And (&HFFFFUI << 0)) >> 0))

    End Sub
#End Region

#Region "Reg_SENS_CTRL"
    ''' <summary>
    ''' Reads REG_SENS_CTRL and unpacks it into the cached fields, using the bit layout of
    ''' Write_SENS_CTRL.
    ''' </summary>
    Public Overridable Sub Read_SENS_CTRL()
        ' This follows the shared path, with seven fields.
        Dim PI As Reflection.PropertyInfo

        Dim reg_SENS_CTRL_Addr As Byte
        Dim reg_SENS_CTRL_ReadCompMask As UInt32

        Dim value As UInt32

        'REG_SENS_CTRL_ADDR
        PI = meType.GetProperty("REG_SENS_CTRL_ADDR", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        ' A missing REG_SENS_CTRL_ADDR throws NullReferenceException here, before any read.
        reg_SENS_CTRL_Addr = PI.GetValue(Me)

        'REG_SENS_CTRL_READ_COMP_MASK
        PI = meType.GetProperty("REG_SENS_CTRL_READ_COMP_MASK", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        ' Mask bits at zero clear the matching bits of whichever field owns them.
        reg_SENS_CTRL_ReadCompMask = PI.GetValue(Me)

        ' The widths are 4, 2, 3, 2, 3, 1 and 1, which adds up to sixteen.
        Dim RSV_SENS_CTRL As Reflection.FieldInfo = meType.GetField("pvt_RSV_SENS_CTRL", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim PD_BIAS_BUF_PROF As Reflection.FieldInfo = meType.GetField("pvt_PD_BIAS_BUF_PROF", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim PD_BIAS_BUF_CTRL As Reflection.FieldInfo = meType.GetField("pvt_PD_BIAS_BUF_CTRL", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim PD_BIAS_PROF As Reflection.FieldInfo = meType.GetField("pvt_PD_BIAS_PROF", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim PD_BIAS_CTRL As Reflection.FieldInfo = meType.GetField("pvt_PD_BIAS_CTRL", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim PD_BIAS_EN As Reflection.FieldInfo = meType.GetField("pvt_PD_BIAS_EN", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim TSENS_CHOPPER_EN As Reflection.FieldInfo = meType.GetField("pvt_TSENS_CHOPPER_EN", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)

        ' One read supplies the buffer and bias settings together.
        value = ReadRegister(reg_SENS_CTRL_Addr, 255) And reg_SENS_CTRL_ReadCompMask

        ' For a masked word of &H0D57 the fields are RSV_SENS_CTRL 0, PD_BIAS_BUF_PROF 3,
        ' PD_BIAS_BUF_CTRL 2 (bits 9..7 = 010), PD_BIAS_PROF 2 (bits 6..5 = 10), PD_BIAS_CTRL 5
        ' (bits 4..2 = 101), PD_BIAS_EN 1 and TSENS_CHOPPER_EN 1.
        RSV_SENS_CTRL.SetValue(Me, CUShort((value And (&HFUI << 12)) >> 12))
        PD_BIAS_BUF_PROF.SetValue(Me, CUShort((value And (&H3UI << 10)) >> 10))
        ' The buffer and bias groups have the same shape: a two-bit profile above a three-bit
        ' control, 0 to 3 and 0 to 7 respectively.
        PD_BIAS_BUF_CTRL.SetValue(Me, CUShort((value And (&H7UI << 7)) >> 7))
        PD_BIAS_PROF.SetValue(Me, CUShort((value And (&H3UI << 5)) >> 5))
        PD_BIAS_CTRL.SetValue(Me, CUShort((value And (&H7UI << 2)) >> 2))
        PD_BIAS_EN.SetValue(Me, CUShort((value And (&H1UI << 1)) >> 1))
        TSENS_CHOPPER_EN.SetValue(Me, CUShort((value And (&H1UI << 0)) >> 0))

    End Sub
#End Region

#Region "Reg_SENS_EN"
    ''' <summary>
    ''' Reads REG_SENS_EN and unpacks it into the cached fields, using the bit layout of
    ''' Write_SENS_EN.
    ''' </summary>
    Public Overridable Sub Read_SENS_EN()
        ' This follows the shared path, with eleven fields.
        Dim PI As Reflection.PropertyInfo

        Dim reg_SENS_EN_Addr As Byte
        Dim reg_SENS_EN_ReadCompMask As UInt32

        Dim value As UInt32

        'REG_SENS_EN_ADDR
        PI = meType.GetProperty("REG_SENS_EN_ADDR", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        ' A missing REG_SENS_EN_ADDR throws NullReferenceException here, before any read.
        reg_SENS_EN_Addr = PI.GetValue(Me)

        'REG_SENS_EN_READ_COMP_MASK
        PI = meType.GetProperty("REG_SENS_EN_READ_COMP_MASK", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        ' Mask bits at zero clear the matching bits of whichever field owns them; a cleared enable
        ' caches as 0.
        reg_SENS_EN_ReadCompMask = PI.GetValue(Me)

        ' The widths are 3, 4 and 1, then eight single-bit power-detector enables: HTX4..HTX1 in
        ' bits 7..4 and VTX4..VTX1 in bits 3..0.
        Dim RSV_SENS_EN As Reflection.FieldInfo = meType.GetField("pvt_RSV_SENS_EN", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim TSENS_SEL As Reflection.FieldInfo = meType.GetField("pvt_TSENS_SEL", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim TSENS_EN As Reflection.FieldInfo = meType.GetField("pvt_TSENS_EN", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim HTX4_PDET_EN As Reflection.FieldInfo = meType.GetField("pvt_HTX4_PDET_EN", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim HTX3_PDET_EN As Reflection.FieldInfo = meType.GetField("pvt_HTX3_PDET_EN", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim HTX2_PDET_EN As Reflection.FieldInfo = meType.GetField("pvt_HTX2_PDET_EN", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim HTX1_PDET_EN As Reflection.FieldInfo = meType.GetField("pvt_HTX1_PDET_EN", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim VTX4_PDET_EN As Reflection.FieldInfo = meType.GetField("pvt_VTX4_PDET_EN", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim VTX3_PDET_EN As Reflection.FieldInfo = meType.GetField("pvt_VTX3_PDET_EN", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim VTX2_PDET_EN As Reflection.FieldInfo = meType.GetField("pvt_VTX2_PDET_EN", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim VTX1_PDET_EN As Reflection.FieldInfo = meType.GetField("pvt_VTX1_PDET_EN", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)

        ' One read supplies the sensor select and all eight detector enables.
        value = ReadRegister(reg_SENS_EN_Addr, 255) And reg_SENS_EN_ReadCompMask

        ' For a masked word of &H0B5A the fields are RSV_SENS_EN 0, TSENS_SEL 5 (bits 12..9 =
        ' 0101) and TSENS_EN 1. HTX3_PDET_EN and HTX1_PDET_EN become 1 from nibble 0101, and
        ' VTX4_PDET_EN and VTX2_PDET_EN become 1 from nibble 1010.
        RSV_SENS_EN.SetValue(Me, CUShort((value And (&H7UI << 13)) >> 13))
        ' TSENS_SEL is four bits, 12..9, so the cached selection ranges from 0 to 15.
        TSENS_SEL.SetValue(Me, CUShort((value And (&HFUI << 9)) >> 9))
        TSENS_EN.SetValue(Me, CUShort((value And (&H1UI << 8)) >> 8))
        HTX4_PDET_EN.SetValue(Me, CUShort((value And (&H1UI << 7)) >> 7))
        HTX3_PDET_EN.SetValue(Me, CUShort((value And (&H1UI << 6)) >> 6))
        HTX2_PDET_EN.SetValue(Me, CUShort((value And (&H1UI << 5)) >> 5))
        HTX1_PDET_EN.SetValue(Me, CUShort((value And (&H1UI << 4)) >> 4))
        VTX4_PDET_EN.SetValue(Me, CUShort((value And (&H1UI << 3)) >> 3))
        VTX3_PDET_EN.SetValue(Me, CUShort((value And (&H1UI << 2)) >> 2))
        VTX2_PDET_EN.SetValue(Me, CUShort((value And (&H1UI << 1)) >> 1))
        VTX1_PDET_EN.SetValue(Me, CUShort((value And (&H1UI << 0)) >> 0))

    End Sub
#End Region

#Region "Reg_SPARE1"
    ''' <summary>
    ''' Reads REG_SPARE1 and unpacks it into the cached fields, using the bit layout of
    ''' Write_SPARE1.
    ''' </summary>
    Public Overridable Sub Read_SPARE1()
        ' This is a single-field spare register covering the whole word.
        Dim PI As Reflection.PropertyInfo

        Dim reg_SPARE1_Addr As Byte
        Dim reg_SPARE1_ReadCompMask As UInt32

        Dim value As UInt32

        'REG_SPARE1_ADDR
        PI = meType.GetProperty("REG_SPARE1_ADDR", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        ' A missing REG_SPARE1_ADDR throws NullReferenceException here, before any read.
        reg_SPARE1_Addr = PI.GetValue(Me)

        'REG_SPARE1_READ_COMP_MASK
        PI = meType.GetProperty("REG_SPARE1_READ_COMP_MASK", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        ' This mask alone decides which of the sixteen bits can be nonzero.
        reg_SPARE1_ReadCompMask = PI.GetValue(Me)

        Dim RSV_SPARE1 As Reflection.FieldInfo = meType.GetField("pvt_RSV_SPARE1", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)

        ' One read per call.
        value = ReadRegister(reg_SPARE1_Addr, 255) And reg_SPARE1_ReadCompMask

        ' The masked word is cached unchanged; bits above 15 are dropped, so CUShort cannot
        ' overflow.
        RSV_SPARE1.SetValue(Me, CUShort((value And (&HFFFFUI << 0)) >> 0))

    End Sub
#End Region

#Region "Reg_SPARE2"
    ''' <summary>
    ''' Reads REG_SPARE2 and unpacks it into the cached fields, using the bit layout of
    ''' Write_SPARE2.
    ''' </summary>
    Public Overridable Sub Read_SPARE2()
        ' This is a single-field spare register, the same as Read_SPARE1 except for its name.
        Dim PI As Reflection.PropertyInfo

        Dim reg_SPARE2_Addr As Byte
        Dim reg_SPARE2_ReadCompMask As UInt32

        Dim value As UInt32

        'REG_SPARE2_ADDR
        PI = meType.GetProperty("REG_SPARE2_ADDR", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        ' A missing REG_SPARE2_ADDR throws NullReferenceException here, before any read.
        reg_SPARE2_Addr = PI.GetValue(Me)

        'REG_SPARE2_READ_COMP_MASK
        PI = meType.GetProperty("REG_SPARE2_READ_COMP_MASK", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        ' This mask alone decides which of the sixteen bits can be nonzero.
        reg_SPARE2_ReadCompMask = PI.GetValue(Me)

        Dim RSV_SPARE2 As Reflection.FieldInfo = meType.GetField("pvt_RSV_SPARE2", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)

        ' One read per call.
        value = ReadRegister(reg_SPARE2_Addr, 255) And reg_SPARE2_ReadCompMask

        ' The masked word is cached unchanged as 0 to 65535.
        RSV_SPARE2.SetValue(Me, CUShort((value And (&HFFFFUI << 0)) >> 0))

    End Sub
#End Region

#Region "Reg_TXH_BIAS"
    ''' <summary>
    ''' Reads REG_TXH_BIAS_n for the channel given and unpacks it into the cached fields, using the
    ''' bit layout of Write_TXH_BIAS.
    ''' </summary>
    Public Overridable Sub Read_TXH_BIAS(ByRef channel As Byte)
        ' Names are built from channel, so one sub covers every REG_TXH_BIAS_n register.
        Dim PI As Reflection.PropertyInfo

        Dim reg_TXH_BIAS_Addr As Byte
        Dim reg_TXH_BIAS_ReadCompMask As UInt32

        Dim value As UInt32

        'REG_TXH_BIAS_n_ADDR
        PI = meType.GetProperty(String.Format("REG_TXH_BIAS_{0}_ADDR", channel), Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        ' An unknown channel leaves PI as Nothing, and this line throws NullReferenceException
        ' before the read.
        reg_TXH_BIAS_Addr = PI.GetValue(Me)

        'REG_TXH_BIAS_n_READ_COMP_MASK
        PI = meType.GetProperty(String.Format("REG_TXH_BIAS_{0}_READ_COMP_MASK", channel), Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        ' Each channel's mask comes from its own property.
        reg_TXH_BIAS_ReadCompMask = PI.GetValue(Me)

        ' All three fields are per channel. channel is passed ByRef but not assigned, so the
        ' caller's value is unchanged.
        Dim RSV_TXH_BIAS As Reflection.FieldInfo = meType.GetField(String.Format("pvt_RSV_TXH_BIAS_{0}", channel), Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim TXH_GAIN_MODE As Reflection.FieldInfo = meType.GetField(String.Format("pvt_TXH_GAIN_MODE_{0}", channel), Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim TXH_CH_BIAS As Reflection.FieldInfo = meType.GetField(String.Format("pvt_TXH_CH_BIAS_{0}", channel), Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)

        ' One read per channel per call.
        value = ReadRegister(reg_TXH_BIAS_Addr, 255) And reg_TXH_BIAS_ReadCompMask

        ' For a masked word of &H0123 the fields are RSV_TXH_BIAS_n 18 (bits 15..4 = &H012),
        ' TXH_GAIN_MODE_n 0 and TXH_CH_BIAS_n 3.
        RSV_TXH_BIAS.SetValue(Me, CUShort((value And (&HFFFUI << 4)) >> 4))
        TXH_GAIN_MODE.SetValue(Me, CUShort((value And (&H1UI << 3)) >> 3))
        TXH_CH_BIAS.SetValue(Me, CUShort((value And (&H7UI << 0)) >> 0))

    End Sub
#End Region

#Region "Reg_TXH_DRV"
    ''' <summary>
    ''' Reads REG_TXH_DRV and unpacks it into the cached fields, using the bit layout of
    ''' Write_TXH_DRV.
    ''' </summary>
    Public Overridable Sub Read_TXH_DRV()
        ' This follows the shared path, with seven driver fields.
        Dim PI As Reflection.PropertyInfo

        Dim reg_TXH_DRV_Addr As Byte
        Dim reg_TXH_DRV_ReadCompMask As UInt32

        Dim value As UInt32

        'REG_TXH_DRV_ADDR
        PI = meType.GetProperty("REG_TXH_DRV_ADDR", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        ' A missing REG_TXH_DRV_ADDR throws NullReferenceException here, before any read.
        reg_TXH_DRV_Addr = PI.GetValue(Me)

        'REG_TXH_DRV_READ_COMP_MASK
        PI = meType.GetProperty("REG_TXH_DRV_READ_COMP_MASK", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        ' Mask bits at zero clear the matching bits of whichever field owns them.
        reg_TXH_DRV_ReadCompMask = PI.GetValue(Me)

        ' The widths are 3, 1, 2, 2, 1, 3 and 4. REG_TXH_PA uses the same split of bits under
        ' other names.
        Dim RSV_TXH_DRV As Reflection.FieldInfo = meType.GetField("pvt_RSV_TXH_DRV", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim TXH_DA_INPUTRTUNE As Reflection.FieldInfo = meType.GetField("pvt_TXH_DA_INPUTRTUNE", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim TXH_DA_INTERCTUNE As Reflection.FieldInfo = meType.GetField("pvt_TXH_DA_INTERCTUNE", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim TXH_DA_INPUTCTUNE As Reflection.FieldInfo = meType.GetField("pvt_TXH_DA_INPUTCTUNE", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim TXH_DA_PT As Reflection.FieldInfo = meType.GetField("pvt_TXH_DA_PT", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim TXH_DA_CASCBIAS As Reflection.FieldInfo = meType.GetField("pvt_TXH_DA_CASCBIAS", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim TXH_DA_BIAS As Reflection.FieldInfo = meType.GetField("pvt_TXH_DA_BIAS", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)

        ' One read supplies all the driver tuning fields.
        value = ReadRegister(reg_TXH_DRV_Addr, 255) And reg_TXH_DRV_ReadCompMask

        ' For a masked word of &H1AF9 the fields are RSV_TXH_DRV 0, TXH_DA_INPUTRTUNE 1,
        ' TXH_DA_INTERCTUNE 2, TXH_DA_INPUTCTUNE 2, TXH_DA_PT 1, TXH_DA_CASCBIAS 7 and TXH_DA_BIAS
        ' 9 (bits 3..0 = 1001).
        RSV_TXH_DRV.SetValue(Me, CUShort((value And (&H7UI << 13)) >> 13))
        TXH_DA_INPUTRTUNE.SetValue(Me, CUShort((value And (&H1UI << 12)) >> 12))
        TXH_DA_INTERCTUNE.SetValue(Me, CUShort((value And (&H3UI << 10)) >> 10))
        TXH_DA_INPUTCTUNE.SetValue(Me, CUShort((value And (&H3UI << 8)) >> 8))
        TXH_DA_PT.SetValue(Me, CUShort((value And (&H1UI << 7)) >> 7))
        TXH_DA_CASCBIAS.SetValue(Me, CUShort((value And (&H7UI << 4)) >> 4))
        ' TXH_DA_BIAS is the low nibble, 0 to 15, with no shift.
        TXH_DA_BIAS.SetValue(Me, CUShort((value And (&HFUI << 0)) >> 0))

    End Sub
#End Region

#Region "Reg_TXH_PA"
    ''' <summary>
    ''' Reads REG_TXH_PA and unpacks it into the cached fields, using the bit layout of
    ''' Write_TXH_PA.
    ''' </summary>
    Public Overridable Sub Read_TXH_PA()
        ' This follows the shared path, with the same bit split as REG_TXH_DRV.
        Dim PI As Reflection.PropertyInfo

        Dim reg_TXH_PA_Addr As Byte
        Dim reg_TXH_PA_ReadCompMask As UInt32

        Dim value As UInt32

        'REG_TXH_PA_ADDR
        PI = meType.GetProperty("REG_TXH_PA_ADDR", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        ' A missing REG_TXH_PA_ADDR throws NullReferenceException here, before any read.
        reg_TXH_PA_Addr = PI.GetValue(Me)

        'REG_TXH_PA_READ_COMP_MASK
        PI = meType.GetProperty("REG_TXH_PA_READ_COMP_MASK", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        ' Mask bits at zero clear the matching bits of whichever field owns them.
        reg_TXH_PA_ReadCompMask = PI.GetValue(Me)

        ' The widths are 3, 1, 2, 2, 1, 3 and 4, which adds up to sixteen.
        Dim RSV_TXH_PA As Reflection.FieldInfo = meType.GetField("pvt_RSV_TXH_PA", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim TXH_PA_FB As Reflection.FieldInfo = meType.GetField("pvt_TXH_PA_FB", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim TXH_PA_BIASR As Reflection.FieldInfo = meType.GetField("pvt_TXH_PA_BIASR", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim TXH_PA_CASCCAP As Reflection.FieldInfo = meType.GetField("pvt_TXH_PA_CASCCAP", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim TXH_PA_BG As Reflection.FieldInfo = meType.GetField("pvt_TXH_PA_BG", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim TXH_PA_CASCBIAS As Reflection.FieldInfo = meType.GetField("pvt_TXH_PA_CASCBIAS", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim TXH_PA_BIAS As Reflection.FieldInfo = meType.GetField("pvt_TXH_PA_BIAS", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)

        ' One read supplies all the amplifier fields.
        value = ReadRegister(reg_TXH_PA_Addr, 255) And reg_TXH_PA_ReadCompMask

        ' For a masked word of &H0C35 the fields are RSV_TXH_PA 0, TXH_PA_FB 0, TXH_PA_BIASR 3,
        ' TXH_PA_CASCCAP 0, TXH_PA_BG 0, TXH_PA_CASCBIAS 3 and TXH_PA_BIAS 5.
        RSV_TXH_PA.SetValue(Me, CUShort((value And (&H7UI << 13)) >> 13))
        TXH_PA_FB.SetValue(Me, CUShort((value And (&H1UI << 12)) >> 12))
        TXH_PA_BIASR.SetValue(Me, CUShort((value And (&H3UI << 10)) >> 10))
        TXH_PA_CASCCAP.SetValue(Me, CUShort((value And (&H3UI << 8)) >> 8))
        TXH_PA_BG.SetValue(Me, CUShort((value And (&H1UI << 7)) >> 7))
        TXH_PA_CASCBIAS.SetValue(Me, CUShort((value And (&H7UI << 4)) >> 4))
        TXH_PA_BIAS.SetValue(Me, CUShort((value And (&HFUI << 0)) >> 0))

    End Sub
#End Region

#Region "Reg_TXH_PS_VGA"
    ''' <summary>
    ''' Reads REG_TXH_PS_VGA and unpacks it into the cached fields, using the bit layout of
    ''' Write_TXH_PS_VGA.
    ''' </summary>
    Public Overridable Sub Read_TXH_PS_VGA()
        ' This follows the shared path, with eight fields.
        Dim PI As Reflection.PropertyInfo

        Dim reg_TXH_PS_VGA_Addr As Byte
        Dim reg_TXH_PS_VGA_ReadCompMask As UInt32

        Dim value As UInt32

        'REG_TXH_PS_VGA_ADDR
        PI = meType.GetProperty("REG_TXH_PS_VGA_ADDR", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        ' A missing REG_TXH_PS_VGA_ADDR throws NullReferenceException here, before any read.
        reg_TXH_PS_VGA_Addr = PI.GetValue(Me)

        'REG_TXH_PS_VGA_READ_COMP_MASK
        PI = meType.GetProperty("REG_TXH_PS_VGA_READ_COMP_MASK", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        ' Mask bits at zero clear the matching bits of whichever field owns them.
        reg_TXH_PS_VGA_ReadCompMask = PI.GetValue(Me)

        ' The widths are 3, 1, 1, 3, 1, 3, 1 and 3. Unlike the receive PS_VGA registers,
        ' TXH_PS_CORR is bit 12 and the phase shifter sits above the two VGA stages.
        Dim RSV_TXH_PS_VGA As Reflection.FieldInfo = meType.GetField("pvt_RSV_TXH_PS_VGA", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim TXH_PS_CORR As Reflection.FieldInfo = meType.GetField("pvt_TXH_PS_CORR", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim TXH_PS_PT As Reflection.FieldInfo = meType.GetField("pvt_TXH_PS_PT", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim TXH_PS_BIAS As Reflection.FieldInfo = meType.GetField("pvt_TXH_PS_BIAS", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim TXH_VGA2_PT As Reflection.FieldInfo = meType.GetField("pvt_TXH_VGA2_PT", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim TXH_VGA2_BIAS As Reflection.FieldInfo = meType.GetField("pvt_TXH_VGA2_BIAS", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim TXH_VGA1_PT As Reflection.FieldInfo = meType.GetField("pvt_TXH_VGA1_PT", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim TXH_VGA1_BIAS As Reflection.FieldInfo = meType.GetField("pvt_TXH_VGA1_BIAS", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)

        ' One read supplies the phase-shifter and both VGA stages.
        value = ReadRegister(reg_TXH_PS_VGA_Addr, 255) And reg_TXH_PS_VGA_ReadCompMask

        ' For a masked word of &H1E9B the fields are RSV_TXH_PS_VGA 0, TXH_PS_CORR 1, TXH_PS_PT 1,
        ' TXH_PS_BIAS 6 (bits 10..8 = 110), TXH_VGA2_PT 1, TXH_VGA2_BIAS 1, TXH_VGA1_PT 1 and
        ' TXH_VGA1_BIAS 3.
        RSV_TXH_PS_VGA.SetValue(Me, CUShort((value And (&H7UI << 13)) >> 13))
        TXH_PS_CORR.SetValue(Me, CUShort((value And (&H1UI << 12)) >> 12))
        TXH_PS_PT.SetValue(Me, CUShort((value And (&H1UI << 11)) >> 11))
        TXH_PS_BIAS.SetValue(Me, CUShort((value And (&H7UI << 8)) >> 8))
        TXH_VGA2_PT.SetValue(Me, CUShort((value And (&H1UI << 7)) >> 7))
        TXH_VGA2_BIAS.SetValue(Me, CUShort((value And (&H7UI << 4)) >> 4))
        TXH_VGA1_PT.SetValue(Me, CUShort((value And (&H1UI << 3)) >> 3))
        TXH_VGA1_BIAS.SetValue(Me, CUShort((value And (&H7UI << 0)) >> 0))

    End Sub
#End Region

#Region "Reg_TXH_SET"
    ''' <summary>
    ''' Reads REG_TXH_SET_n for the channel given and unpacks it into the cached fields, using the
    ''' bit layout of Write_TXH_SET. Write_TXH_SET puts the gain in bits 7..0 (GAIN_CTRL_n bits
    ''' 7..2, TXH_GAIN_CORR bits 1..0) and the phase byte in bits 15..8 the same way, with
    ''' TXH_PHASE_CORR Or-ed into its bits 1..0 (word bits 9..8). Both control fields keep their
    ''' bits in place within their byte, as the write takes them unshifted. The table index
    ''' TXH_VGA_LUT_VALUE_n is not in the register and is left as it is.
    ''' </summary>
    Public Overridable Sub Read_TXH_SET(ByRef channel As Byte)
        ' Per-channel control fields and shared correction fields come from one word, as described
        ' for Write_TXH_SET.
        Dim PI As Reflection.PropertyInfo

        Dim reg_TXH_SET_Addr As Byte
        Dim reg_TXH_SET_ReadCompMask As UInt32

        Dim value As UInt32

        'REG_TXH_SET_n_ADDR
        PI = meType.GetProperty(String.Format("REG_TXH_SET_{0}_ADDR", channel), Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        ' An unknown channel leaves PI as Nothing, and this line throws NullReferenceException
        ' before the read.
        reg_TXH_SET_Addr = PI.GetValue(Me)

        'REG_TXH_SET_n_READ_COMP_MASK
        PI = meType.GetProperty(String.Format("REG_TXH_SET_{0}_READ_COMP_MASK", channel), Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        ' Each channel's mask is looked up separately.
        reg_TXH_SET_ReadCompMask = PI.GetValue(Me)

        ' TXH_PHASE_CTRL_n is per channel, but the TXH_PHASE_CORR and TXH_GAIN_CORR names have no
        ' channel number. Those two fields are overwritten by each channel read and keep the last
        ' channel's bits.
        Dim TXH_PHASE_CTRL As Reflection.FieldInfo = meType.GetField(String.Format("pvt_TXH_PHASE_CTRL_{0}", channel), Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim TXH_PHASE_CORR As Reflection.FieldInfo = meType.GetField("pvt_TXH_PHASE_CORR", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim TXH_GAIN_CTRL As Reflection.FieldInfo = meType.GetField(String.Format("pvt_TXH_GAIN_CTRL_{0}", channel), Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim TXH_GAIN_CORR As Reflection.FieldInfo = meType.GetField("pvt_TXH_GAIN_CORR", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)

        ' One read supplies both the phase byte and the gain byte.
        value = ReadRegister(reg_TXH_SET_Addr, 255) And reg_TXH_SET_ReadCompMask

        ' For a masked word of &HA6B7 the fields are TXH_PHASE_CTRL_n &HA4 (164), TXH_PHASE_CORR
        ' 2, TXH_GAIN_CTRL_n &HB4 (180) and TXH_GAIN_CORR 3.
        TXH_PHASE_CTRL.SetValue(Me, CUShort((value And (&HFCUI << 8)) >> 8))
        ' The &H300 mask shares no bits with &HFC00, so TXH_PHASE_CTRL_n Or TXH_PHASE_CORR
        ' rebuilds the high byte. The same holds for the gain pair in the low byte.
        TXH_PHASE_CORR.SetValue(Me, CUShort((value And (&H3UI << 8)) >> 8))
        TXH_GAIN_CTRL.SetValue(Me, CUShort((value And (&HFCUI << 0)) >> 0))
        TXH_GAIN_CORR.SetValue(Me, CUShort((value And (&H3UI << 0)) >> 0))

    End Sub
#End Region

#Region "Reg_TXH_SPARE1"
    ''' <summary>
    ''' Reads REG_TXH_SPARE1 and unpacks it into the cached fields, using the bit layout of
    ''' Write_TXH_SPARE1.
    ''' </summary>
    Public Overridable Sub Read_TXH_SPARE1()
        ' This is a single-field spare register covering the whole word.
        Dim PI As Reflection.PropertyInfo

        Dim reg_TXH_SPARE1_Addr As Byte
        Dim reg_TXH_SPARE1_ReadCompMask As UInt32

        Dim value As UInt32

        'REG_TXH_SPARE1_ADDR
        PI = meType.GetProperty("REG_TXH_SPARE1_ADDR", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        ' A missing REG_TXH_SPARE1_ADDR throws NullReferenceException here, before any read.
        reg_TXH_SPARE1_Addr = PI.GetValue(Me)

        'REG_TXH_SPARE1_READ_COMP_MASK
        PI = meType.GetProperty("REG_TXH_SPARE1_READ_COMP_MASK", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        ' This mask alone decides which of the sixteen bits can be nonzero.
        reg_TXH_SPARE1_ReadCompMask = PI.GetValue(Me)

        Dim RSV_TXH_SPARE1 As Reflection.FieldInfo = meType.GetField("pvt_RSV_TXH_SPARE1", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)

        ' One read per call.
        value = ReadRegister(reg_TXH_SPARE1_Addr, 255) And reg_TXH_SPARE1_ReadCompMask

        ' The masked word is cached unchanged as 0 to 65535.
        RSV_TXH_SPARE1.SetValue(Me, CUShort((value And (&HFFFFUI << 0)) >> 0))

    End Sub
#End Region

#Region "Reg_TXH_SPARE2"
    ''' <summary>
    ''' Reads REG_TXH_SPARE2 and unpacks it into the cached fields, using the bit layout of
    ''' Write_TXH_SPARE2.
    ''' </summary>
    Public Overridable Sub Read_TXH_SPARE2()
        ' This is a single-field spare register, the same as Read_TXH_SPARE1 except for its name.
        Dim PI As Reflection.PropertyInfo

        Dim reg_TXH_SPARE2_Addr As Byte
        Dim reg_TXH_SPARE2_ReadCompMask As UInt32

        Dim value As UInt32

        'REG_TXH_SPARE2_ADDR
        PI = meType.GetProperty("REG_TXH_SPARE2_ADDR", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        ' A missing REG_TXH_SPARE2_ADDR throws NullReferenceException here, before any read.
        reg_TXH_SPARE2_Addr = PI.GetValue(Me)

        'REG_TXH_SPARE2_READ_COMP_MASK
        PI = meType.GetProperty("REG_TXH_SPARE2_READ_COMP_MASK", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        ' This mask alone decides which of the sixteen bits can be nonzero.
        reg_TXH_SPARE2_ReadCompMask = PI.GetValue(Me)

        Dim RSV_TXH_SPARE2 As Reflection.FieldInfo = meType.GetField("pvt_RSV_TXH_SPARE2", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)

        ' One read per call.
        value = ReadRegister(reg_TXH_SPARE2_Addr, 255) And reg_TXH_SPARE2_ReadCompMask

        ' The masked word is cached unchanged; bits above 15 are dropped.
        RSV_TXH_SPARE2.SetValue(Me, CUShort((value And (&HFFFFUI << 0)) >> 0))

    End Sub
#End Region

#Region "Reg_TXV_BIAS"
    ''' <summary>
    ''' Reads REG_TXV_BIAS_n for the channel given and unpacks it into the cached fields, using the
    ''' bit layout of Write_TXV_BIAS.
    ''' </summary>
    Public Overridable Sub Read_TXV_BIAS(ByRef channel As Byte)
        ' Names are built from channel, as in Read_TXH_BIAS, so one sub covers every
        ' REG_TXV_BIAS_n register.
        Dim PI As Reflection.PropertyInfo

        Dim reg_TXV_BIAS_Addr As Byte
        Dim reg_TXV_BIAS_ReadCompMask As UInt32

        Dim value As UInt32

        'REG_TXV_BIAS_n_ADDR
        PI = meType.GetProperty(String.Format("REG_TXV_BIAS_{0}_ADDR", channel), Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        ' An unknown channel leaves PI as Nothing, and this line throws NullReferenceException
        ' before the read.
        reg_TXV_BIAS_Addr = PI.GetValue(Me)

        'REG_TXV_BIAS_n_READ_COMP_MASK
        PI = meType.GetProperty(String.Format("REG_TXV_BIAS_{0}_READ_COMP_MASK", channel), Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        ' Each channel's mask comes from its own property.
        reg_TXV_BIAS_ReadCompMask = PI.GetValue(Me)

        ' All three fields are per channel. channel is passed ByRef but never assigned here.
        Dim RSV_TXV_BIAS As Reflection.FieldInfo = meType.GetField(String.Format("pvt_RSV_TXV_BIAS_{0}", channel), Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim TXV_GAIN_MODE As Reflection.FieldInfo = meType.GetField(String.Format("pvt_TXV_GAIN_MODE_{0}", channel), Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim TXV_CH_BIAS As Reflection.FieldInfo = meType.GetField(String.Format("pvt_TXV_CH_BIAS_{0}", channel), Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)

        ' One read per channel per call.
        value = ReadRegister(reg_TXV_BIAS_Addr, 255) And reg_TXV_BIAS_ReadCompMask

        ' For a masked word of &HFFF8 the fields are RSV_TXV_BIAS_n 4095, TXV_GAIN_MODE_n 1 and
        ' TXV_CH_BIAS_n 0.
        RSV_TXV_BIAS.SetValue(Me, CUShort((value And (&HFFFUI << 4)) >> 4))
        TXV_GAIN_MODE.SetValue(Me, CUShort((value And (&H1UI << 3)) >> 3))
        TXV_CH_BIAS.SetValue(Me, CUShort((value And (&H7UI << 0)) >> 0))

    End Sub
#End Region

#Region "Reg_TXV_DRV"
    ''' <summary>
    ''' Reads REG_TXV_DRV and unpacks it into the cached fields, using the bit layout of
    ''' Write_TXV_DRV.
    ''' </summary>
    Public Overridable Sub Read_TXV_DRV()
        ' This has the same layout as Read_TXH_DRV, using the TXV_ fields.
        Dim PI As Reflection.PropertyInfo

        Dim reg_TXV_DRV_Addr As Byte
        Dim reg_TXV_DRV_ReadCompMask As UInt32

        Dim value As UInt32

        'REG_TXV_DRV_ADDR
        PI = meType.GetProperty("REG_TXV_DRV_ADDR", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        ' A missing REG_TXV_DRV_ADDR throws NullReferenceException here, before any read.
        reg_TXV_DRV_Addr = PI.GetValue(Me)

        'REG_TXV_DRV_READ_COMP_MASK
        PI = meType.GetProperty("REG_TXV_DRV_READ_COMP_MASK", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        ' Mask bits at zero clear the matching bits of whichever field owns them.
        reg_TXV_DRV_ReadCompMask = PI.GetValue(Me)

        ' The widths are 3, 1, 2, 2, 1, 3 and 4.
        Dim RSV_TXV_DRV As Reflection.FieldInfo = meType.GetField("pvt_RSV_TXV_DRV", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim TXV_DA_INPUTRTUNE As Reflection.FieldInfo = meType.GetField("pvt_TXV_DA_INPUTRTUNE", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim TXV_DA_INTERCTUNE As Reflection.FieldInfo = meType.GetField("pvt_TXV_DA_INTERCTUNE", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim TXV_DA_INPUTCTUNE As Reflection.FieldInfo = meType.GetField("pvt_TXV_DA_INPUTCTUNE", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim TXV_DA_PT As Reflection.FieldInfo = meType.GetField("pvt_TXV_DA_PT", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim TXV_DA_CASCBIAS As Reflection.FieldInfo = meType.GetField("pvt_TXV_DA_CASCBIAS", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim TXV_DA_BIAS As Reflection.FieldInfo = meType.GetField("pvt_TXV_DA_BIAS", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)

        ' One read supplies all the driver tuning fields.
        value = ReadRegister(reg_TXV_DRV_Addr, 255) And reg_TXV_DRV_ReadCompMask

        ' For a masked word of &HE401 the fields are RSV_TXV_DRV 7, TXV_DA_INPUTRTUNE 0,
        ' TXV_DA_INTERCTUNE 1 (bits 11..10 = 01), TXV_DA_INPUTCTUNE 0, TXV_DA_PT 0,
        ' TXV_DA_CASCBIAS 0 and TXV_DA_BIAS 1.
        RSV_TXV_DRV.SetValue(Me, CUShort((value And (&H7UI << 13)) >> 13))
        TXV_DA_INPUTRTUNE.SetValue(Me, CUShort((value And (&H1UI << 12)) >> 12))
        TXV_DA_INTERCTUNE.SetValue(Me, CUShort((value And (&H3UI << 10)) >> 10))
        TXV_DA_INPUTCTUNE.SetValue(Me, CUShort((value And (&H3UI << 8)) >> 8))
        TXV_DA_PT.SetValue(Me, CUShort((value And (&H1UI << 7)) >> 7))
        TXV_DA_CASCBIAS.SetValue(Me, CUShort((value And (&H7UI << 4)) >> 4))
        TXV_DA_BIAS.SetValue(Me, CUShort((value And (&HFUI << 0)) >> 0))

    End Sub
#End Region

#Region "Reg_TXV_PA"
    ''' <summary>
    ''' Reads REG_TXV_PA and unpacks it into the cached fields, using the bit layout of
    ''' Write_TXV_PA.
    ''' </summary>
    Public Overridable Sub Read_TXV_PA()
        ' This has the same layout as Read_TXH_PA, using the TXV_ fields.
        Dim PI As Reflection.PropertyInfo

        Dim reg_TXV_PA_Addr As Byte
        Dim reg_TXV_PA_ReadCompMask As UInt32

        Dim value As UInt32

        'REG_TXV_PA_ADDR
        PI = meType.GetProperty("REG_TXV_PA_ADDR", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        ' A missing REG_TXV_PA_ADDR throws NullReferenceException here, before any read.
        reg_TXV_PA_Addr = PI.GetValue(Me)

        'REG_TXV_PA_READ_COMP_MASK
        PI = meType.GetProperty("REG_TXV_PA_READ_COMP_MASK", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        ' Mask bits at zero clear the matching bits of whichever field owns them.
        reg_TXV_PA_ReadCompMask = PI.GetValue(Me)

        ' The widths are 3, 1, 2, 2, 1, 3 and 4.
        Dim RSV_TXV_PA As Reflection.FieldInfo = meType.GetField("pvt_RSV_TXV_PA", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim TXV_PA_FB As Reflection.FieldInfo = meType.GetField("pvt_TXV_PA_FB", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim TXV_PA_BIASR As Reflection.FieldInfo = meType.GetField("pvt_TXV_PA_BIASR", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim TXV_PA_CASCCAP As Reflection.FieldInfo = meType.GetField("pvt_TXV_PA_CASCCAP", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim TXV_PA_BG As Reflection.FieldInfo = meType.GetField("pvt_TXV_PA_BG", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim TXV_PA_CASCBIAS As Reflection.FieldInfo = meType.GetField("pvt_TXV_PA_CASCBIAS", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim TXV_PA_BIAS As Reflection.FieldInfo = meType.GetField("pvt_TXV_PA_BIAS", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)

        ' One read supplies all the amplifier fields.
        value = ReadRegister(reg_TXV_PA_Addr, 255) And reg_TXV_PA_ReadCompMask

        ' For a masked word of &H0FFF the fields are RSV_TXV_PA 0, TXV_PA_FB 0, TXV_PA_BIASR 3,
        ' TXV_PA_CASCCAP 3, TXV_PA_BG 1, TXV_PA_CASCBIAS 7 and TXV_PA_BIAS 15, each field below
        ' bit 12 at its largest value.
        RSV_TXV_PA.SetValue(Me, CUShort((value And (&H7UI << 13)) >> 13))
        TXV_PA_FB.SetValue(Me, CUShort((value And (&H1UI << 12)) >> 12))
        TXV_PA_BIASR.SetValue(Me, CUShort((value And (&H3UI << 10)) >> 10))
        TXV_PA_CASCCAP.SetValue(Me, CUShort((value And (&H3UI << 8)) >> 8))
        TXV_PA_BG.SetValue(Me, CUShort((value And (&H1UI << 7)) >> 7))
        TXV_PA_CASCBIAS.SetValue(Me, CUShort((value And (&H7UI << 4)) >> 4))
        TXV_PA_BIAS.SetValue(Me, CUShort((value And (&HFUI << 0)) >> 0))

    End Sub
#End Region

#Region "Reg_TXV_PS_VGA"
    ''' <summary>
    ''' Reads REG_TXV_PS_VGA and unpacks it into the cached fields, using the bit layout of
    ''' Write_TXV_PS_VGA.
    ''' </summary>
    Public Overridable Sub Read_TXV_PS_VGA()
        ' This has the same layout as Read_TXH_PS_VGA, using the TXV_ fields.
        Dim PI As Reflection.PropertyInfo

        Dim reg_TXV_PS_VGA_Addr As Byte
        Dim reg_TXV_PS_VGA_ReadCompMask As UInt32

        Dim value As UInt32

        'REG_TXV_PS_VGA_ADDR
        PI = meType.GetProperty("REG_TXV_PS_VGA_ADDR", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        ' A missing REG_TXV_PS_VGA_ADDR throws NullReferenceException here, before any read.
        reg_TXV_PS_VGA_Addr = PI.GetValue(Me)

        'REG_TXV_PS_VGA_READ_COMP_MASK
        PI = meType.GetProperty("REG_TXV_PS_VGA_READ_COMP_MASK", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        ' Mask bits at zero clear the matching bits of whichever field owns them.
        reg_TXV_PS_VGA_ReadCompMask = PI.GetValue(Me)

        ' The widths are 3, 1, 1, 3, 1, 3, 1 and 3, with TXV_PS_CORR at bit 12.
        Dim RSV_TXV_PS_VGA As Reflection.FieldInfo = meType.GetField("pvt_RSV_TXV_PS_VGA", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim TXV_PS_CORR As Reflection.FieldInfo = meType.GetField("pvt_TXV_PS_CORR", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim TXV_PS_PT As Reflection.FieldInfo = meType.GetField("pvt_TXV_PS_PT", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim TXV_PS_BIAS As Reflection.FieldInfo = meType.GetField("pvt_TXV_PS_BIAS", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim TXV_VGA2_PT As Reflection.FieldInfo = meType.GetField("pvt_TXV_VGA2_PT", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim TXV_VGA2_BIAS As Reflection.FieldInfo = meType.GetField("pvt_TXV_VGA2_BIAS", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim TXV_VGA1_PT As Reflection.FieldInfo = meType.GetField("pvt_TXV_VGA1_PT", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim TXV_VGA1_BIAS As Reflection.FieldInfo = meType.GetField("pvt_TXV_VGA1_BIAS", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)

        ' One read supplies the phase-shifter and both VGA stages.
        value = ReadRegister(reg_TXV_PS_VGA_Addr, 255) And reg_TXV_PS_VGA_ReadCompMask

        ' For a masked word of &H0777 the fields are RSV_TXV_PS_VGA 0, TXV_PS_CORR 0, TXV_PS_PT 0,
        ' TXV_PS_BIAS 7, TXV_VGA2_PT 0, TXV_VGA2_BIAS 7, TXV_VGA1_PT 0 and TXV_VGA1_BIAS 7.
        RSV_TXV_PS_VGA.SetValue(Me, CUShort((value And (&H7UI << 13)) >> 13))
        TXV_PS_CORR.SetValue(Me, CUShort((value And (&H1UI << 12)) >> 12))
        TXV_PS_PT.SetValue(Me, CUShort((value And (&H1UI << 11)) >> 11))
        TXV_PS_BIAS.SetValue(Me, CUShort((value And (&H7UI << 8)) >> 8))
        TXV_VGA2_PT.SetValue(Me, CUShort((value And (&H1UI << 7)) >> 7))
        TXV_VGA2_BIAS.SetValue(Me, CUShort((value And (&H7UI << 4)) >> 4))
        TXV_VGA1_PT.SetValue(Me, CUShort((value And (&H1UI << 3)) >> 3))
        TXV_VGA1_BIAS.SetValue(Me, CUShort((value And (&H7UI << 0)) >> 0))

    End Sub
#End Region

#Region "Reg_TXV_SET"
    ''' <summary>
    ''' Reads REG_TXV_SET_n for the channel given and unpacks it into the cached fields, using the
    ''' bit layout of Write_TXV_SET. Write_TXV_SET puts the gain in bits 7..0 (GAIN_CTRL_n bits
    ''' 7..2, TXV_GAIN_CORR bits 1..0) and the phase byte in bits 15..8 the same way, with
    ''' TXV_PHASE_CORR Or-ed into its bits 1..0 (word bits 9..8). Both control fields keep their
    ''' bits in place within their byte, as the write takes them unshifted. The table index
    ''' TXV_VGA_LUT_VALUE_n is not in the register and is left as it is.
    ''' </summary>
    Public Overridable Sub Read_TXV_SET(ByRef channel As Byte)
        ' Per-channel and shared fields are mixed here, as in Read_TXH_SET.
        Dim PI As Reflection.PropertyInfo

        Dim reg_TXV_SET_Addr As Byte
        Dim reg_TXV_SET_ReadCompMask As UInt32

        Dim value As UInt32

        'REG_TXV_SET_n_ADDR
        PI = meType.GetProperty(String.Format("REG_TXV_SET_{0}_ADDR", channel), Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        ' An unknown channel leaves PI as Nothing, and this line throws NullReferenceException
        ' before the read.
        reg_TXV_SET_Addr = PI.GetValue(Me)

        'REG_TXV_SET_n_READ_COMP_MASK
        PI = meType.GetProperty(String.Format("REG_TXV_SET_{0}_READ_COMP_MASK", channel), Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        ' Each channel's mask is looked up separately.
        reg_TXV_SET_ReadCompMask = PI.GetValue(Me)

        ' TXV_PHASE_CORR and TXV_GAIN_CORR have no channel number in their names, so the last
        ' channel read sets them for all channels.
        Dim TXV_PHASE_CTRL As Reflection.FieldInfo = meType.GetField(String.Format("pvt_TXV_PHASE_CTRL_{0}", channel), Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim TXV_PHASE_CORR As Reflection.FieldInfo = meType.GetField("pvt_TXV_PHASE_CORR", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim TXV_GAIN_CTRL As Reflection.FieldInfo = meType.GetField(String.Format("pvt_TXV_GAIN_CTRL_{0}", channel), Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim TXV_GAIN_CORR As Reflection.FieldInfo = meType.GetField("pvt_TXV_GAIN_CORR", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)

        ' One read supplies both the phase byte and the gain byte.
        value = ReadRegister(reg_TXV_SET_Addr, 255) And reg_TXV_SET_ReadCompMask

        ' For a masked word of &H5D40 the fields are TXV_PHASE_CTRL_n &H5C (92), TXV_PHASE_CORR 1,
        ' TXV_GAIN_CTRL_n &H40 (64) and TXV_GAIN_CORR 0.
        TXV_PHASE_CTRL.SetValue(Me, CUShort((value And (&HFCUI << 8)) >> 8))
        TXV_PHASE_CORR.SetValue(Me, CUShort((value And (&H3UI << 8)) >> 8))
        ' Both control fields are masked with &HFC and stay multiples of 4; the two-bit
        ' corrections take the remaining bits of each byte.
        TXV_GAIN_CTRL.SetValue(Me, CUShort((value And (&HFCUI << 0)) >> 0))
        TXV_GAIN_CORR.SetValue(Me, CUShort((value And (&H3UI << 0)) >> 0))

    End Sub
#End Region

#Region "Reg_TXV_SPARE1"
    ''' <summary>
    ''' Reads REG_TXV_SPARE1 and unpacks it into the cached fields, using the bit layout of
    ''' Write_TXV_SPARE1.
    ''' </summary>
    Public Overridable Sub Read_TXV_SPARE1()
        ' This is a single-field spare register covering the whole word.
        Dim PI As Reflection.PropertyInfo

        Dim reg_TXV_SPARE1_Addr As Byte
        Dim reg_TXV_SPARE1_ReadCompMask As UInt32

        Dim value As UInt32

        'REG_TXV_SPARE1_ADDR
        PI = meType.GetProperty("REG_TXV_SPARE1_ADDR", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        ' A missing REG_TXV_SPARE1_ADDR throws NullReferenceException here, before any read.
        reg_TXV_SPARE1_Addr = PI.GetValue(Me)

        'REG_TXV_SPARE1_READ_COMP_MASK
        PI = meType.GetProperty("REG_TXV_SPARE1_READ_COMP_MASK", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        ' This mask alone decides which of the sixteen bits can be nonzero.
        reg_TXV_SPARE1_ReadCompMask = PI.GetValue(Me)

        Dim RSV_TXV_SPARE1 As Reflection.FieldInfo = meType.GetField("pvt_RSV_TXV_SPARE1", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)

        ' One read per call.
        value = ReadRegister(reg_TXV_SPARE1_Addr, 255) And reg_TXV_SPARE1_ReadCompMask

        ' The masked word is cached unchanged as 0 to 65535.
        RSV_TXV_SPARE1.SetValue(Me, CUShort((value And (&HFFFFUI << 0)) >> 0))

    End Sub
#End Region

#Region "Reg_TXV_SPARE2"
    ''' <summary>
    ''' Reads REG_TXV_SPARE2 and unpacks it into the cached fields, using the bit layout of
    ''' Write_TXV_SPARE2.
    ''' </summary>
    Public Overridable Sub Read_TXV_SPARE2()
        ' This is a single-field spare register, the same as Read_TXV_SPARE1 except for its name.
        Dim PI As Reflection.PropertyInfo

        Dim reg_TXV_SPARE2_Addr As Byte
        Dim reg_TXV_SPARE2_ReadCompMask As UInt32

        Dim value As UInt32

        'REG_TXV_SPARE2_ADDR
        PI = meType.GetProperty("REG_TXV_SPARE2_ADDR", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        ' A missing REG_TXV_SPARE2_ADDR throws NullReferenceException here, before any read.
        reg_TXV_SPARE2_Addr = PI.GetValue(Me)

        'REG_TXV_SPARE2_READ_COMP_MASK
        PI = meType.GetProperty("REG_TXV_SPARE2_READ_COMP_MASK", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        ' This mask alone decides which of the sixteen bits can be nonzero.
        reg_TXV_SPARE2_ReadCompMask = PI.GetValue(Me)

        Dim RSV_TXV_SPARE2 As Reflection.FieldInfo = meType.GetField("pvt_RSV_TXV_SPARE2", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)

        ' One read per call.
        value = ReadRegister(reg_TXV_SPARE2_Addr, 255) And reg_TXV_SPARE2_ReadCompMask

        ' The masked word is cached unchanged; bits above 15 are dropped by the &HFFFF.
        RSV_TXV_SPARE2.SetValue(Me, CUShort((value And (&HFFFFUI << 0)) >> 0))

    End Sub
#End Region

#Region "Reg_VLUT"
    ''' <summary>
    ''' Reads REG_VLUT and unpacks it into the cached fields, using the bit layout of Write_VLUT.
    ''' The read-only RSV_VLUT is bit 15, the one bit Write_VLUT leaves free.
    ''' </summary>
    Public Overridable Sub Read_VLUT()
        ' This has the same layout as Read_HLUT, using the V fields, including the pointer width
        ' taken from LUT_ADDRESS_MAX.
        Dim PI As Reflection.PropertyInfo

        Dim reg_VLUT_Addr As Byte
        Dim reg_VLUT_ReadCompMask As UInt32

        Dim value As UInt32

        'REG_VLUT_ADDR
        PI = meType.GetProperty("REG_VLUT_ADDR", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        ' A missing REG_VLUT_ADDR throws NullReferenceException here, before any read.
        reg_VLUT_Addr = PI.GetValue(Me)

        'REG_VLUT_READ_COMP_MASK
        PI = meType.GetProperty("REG_VLUT_READ_COMP_MASK", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        ' Mask bits at zero clear the matching enable, pointer or flag bits in the cache.
        reg_VLUT_ReadCompMask = PI.GetValue(Me)

        ' Seven fields: two single bits at the top, the pointer, and four enables.
        Dim RSV_VLUT As Reflection.FieldInfo = meType.GetField("pvt_RSV_VLUT", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim VLUT_TRN As Reflection.FieldInfo = meType.GetField("pvt_VLUT_TRN", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim VLUT_PTR As Reflection.FieldInfo = meType.GetField("pvt_VLUT_PTR", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim V4_EN As Reflection.FieldInfo = meType.GetField("pvt_V4_EN", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim V3_EN As Reflection.FieldInfo = meType.GetField("pvt_V3_EN", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim V2_EN As Reflection.FieldInfo = meType.GetField("pvt_V2_EN", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim V1_EN As Reflection.FieldInfo = meType.GetField("pvt_V1_EN", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)

        ' One read supplies the pointer and the enables together.
        value = ReadRegister(reg_VLUT_Addr, 255) And reg_VLUT_ReadCompMask

        RSV_VLUT.SetValue(Me, CUShort((value And (&H1UI << 15)) >> 15))
        VLUT_TRN.SetValue(Me, CUShort((value And (&H1UI << 14)) >> 14))
        ' The pointer mask is LUT_ADDRESS_MAX shifted up four bits, the same as for HLUT_PTR, so
        ' VLUT_PTR starts at bit 4 and its width follows that constant.
        VLUT_PTR.SetValue(Me, CUShort((value And (LUT_ADDRESS_MAX << 4)) >> 4))
        ' V4_EN down to V1_EN fill bits 3..0. For a masked low nibble of 0101, V3_EN and V1_EN
        ' become 1 and V4_EN and V2_EN become 0.
        V4_EN.SetValue(Me, CUShort((value And (&H1UI << 3)) >> 3))
        V3_EN.SetValue(Me, CUShort((value And (&H1UI << 2)) >> 2))
        V2_EN.SetValue(Me, CUShort((value And (&H1UI << 1)) >> 1))
        V1_EN.SetValue(Me, CUShort((value And (&H1UI << 0)) >> 0))

    End Sub
#End Region

End Class
