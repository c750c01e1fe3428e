#Region "Imports"
Imports System
Imports System.Type
Imports System.Math
Imports System.Xml.Serialization
Imports System.Collections.Generic
Imports System.ComponentModel
#End Region

Partial Public Class F5xx8
    Implements System.ComponentModel.INotifyPropertyChanged

#Region "Declarations"

#End Region

    ''' <summary>
    ''' Packs the CTRL_CFG fields into one 16-bit word and writes it to the register at
    ''' REG_CTRL_CFG_ADDR. It returns the register address and each field's value for display.
    ''' "REGISTER" is always the first entry. The field entries follow in alphabetical order of
    ''' name, not in bit order.
    ''' </summary>
    Public Overridable Function Write_CTRL_CFG() As List(Of KeyValuePair(Of String, UInt16))

        ' A new list is created on every call, so each result belongs to its caller alone and
        ' entries never carry over from an earlier write.
        Dim regs = New List(Of KeyValuePair(Of String, UInt16))

        ' The property value is converted to Byte. A value outside 0 to 255 throws
        ' OverflowException before anything is written.
        Dim REGISTER As Byte = meType.GetProperty("REG_CTRL_CFG_ADDR", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public Or
           Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase).GetValue(Me)
        ' The Byte address is widened to UInt16 only to fit the list's value type. The Byte itself
        ' is what WriteRegister receives at the end.
        regs.Add(New KeyValuePair(Of String, UInt16)("REGISTER", REGISTER))

        ' This FieldInfo is kept so the packing expression can read the field a second time.
        Dim FH_EN_Field As Reflection.FieldInfo = meType.GetField("pvt_H_EN", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public Or
          Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        ' The list gets the raw field value, not the masked bits that are written. An SA_IDX of 9
        ' is reported as 9, but it is written as 9 And 7 = 1.
        Dim FH_EN As UInt16 = FH_EN_Field.GetValue(Me)
        ' H_EN is packed into bit 1, so only its lowest bit counts. A value of 2 is listed as 2
        ' but adds 0 to the word, and 3 adds 2.
        regs.Add(New KeyValuePair(Of String, UInt16)("H_EN", FH_EN))

        ' If a field name is misspelled, GetField returns Nothing and the GetValue call then
        ' throws NullReferenceException before anything is written. Because of IgnoreCase, two
        ' fields whose names differ only by case would make GetField throw
        ' AmbiguousMatchException.
        Dim FH_TRN_Field As Reflection.FieldInfo = meType.GetField("pvt_H_TRN", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public Or
          Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        ' GetValue returns Object, and the implicit conversion to UInt16 throws OverflowException
        ' for a numeric value that is negative or above 65535. That also happens before the
        ' register is touched.
        Dim FH_TRN As UInt16 = FH_TRN_Field.GetValue(Me)
        ' H_TRN occupies bit 3. H_TRN 1 on its own gives a word of 8 (0x8).
        regs.Add(New KeyValuePair(Of String, UInt16)("H_TRN", FH_TRN))

        ' IO_TEST is packed into the top bit, bit 15. IO_TEST 1 on its own gives 32768 (0x8000).
        Dim FIO_TEST_Field As Reflection.FieldInfo = meType.GetField("pvt_IO_TEST", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public Or
          Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim FIO_TEST As UInt16 = FIO_TEST_Field.GetValue(Me)
        regs.Add(New KeyValuePair(Of String, UInt16)("IO_TEST", FIO_TEST))

        ' RESET is packed into bit 12, so RESET 1 on its own gives 4096 (0x1000). It goes out in
        ' the same word as every other CTRL_CFG field, so it cannot be written by itself through
        ' this method.
        Dim FRESET_Field As Reflection.FieldInfo = meType.GetField("pvt_RESET", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public Or
          Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim FRESET As UInt16 = FRESET_Field.GetValue(Me)
        regs.Add(New KeyValuePair(Of String, UInt16)("RESET", FRESET))

        ' RSV_CTRL_CFG is read and packed like every other field, at bit 14. When its low bit is
        ' set, it reaches the register as 16384 (0x4000).
        Dim FRSV_CTRL_CFG_Field As Reflection.FieldInfo = meType.GetField("pvt_RSV_CTRL_CFG", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public Or
          Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim FRSV_CTRL_CFG As UInt16 = FRSV_CTRL_CFG_Field.GetValue(Me)
        regs.Add(New KeyValuePair(Of String, UInt16)("RSV_CTRL_CFG", FRSV_CTRL_CFG))

        ' SA_IDX and STROBE_PROG are the only three-bit fields here. The largest value SA_IDX
        ' keeps, 7, adds 7 << 7 = 896 (0x380).
        Dim FSA_IDX_Field As Reflection.FieldInfo = meType.GetField("pvt_SA_IDX", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public Or
          Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim FSA_IDX As UInt16 = FSA_IDX_Field.GetValue(Me)
        regs.Add(New KeyValuePair(Of String, UInt16)("SA_IDX", FSA_IDX))

        ' SCAN_MODE is packed into bit 13. SCAN_MODE 1 on its own gives 8192 (0x2000).
        Dim FSCAN_MODE_Field As Reflection.FieldInfo = meType.GetField("pvt_SCAN_MODE", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public Or
          Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim FSCAN_MODE As UInt16 = FSCAN_MODE_Field.GetValue(Me)
        regs.Add(New KeyValuePair(Of String, UInt16)("SCAN_MODE", FSCAN_MODE))

        ' SHIFTREG_ADDR_PROG is packed into bit 10 and adds 1024 (0x400) when set.
        Dim FSHIFTREG_ADDR_PROG_Field As Reflection.FieldInfo = meType.GetField("pvt_SHIFTREG_ADDR_PROG", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public Or
          Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim FSHIFTREG_ADDR_PROG As UInt16 = FSHIFTREG_ADDR_PROG_Field.GetValue(Me)
        regs.Add(New KeyValuePair(Of String, UInt16)("SHIFTREG_ADDR_PROG", FSHIFTREG_ADDR_PROG))

        ' STROBE_PROG keeps three bits at 6..4. A value of 7 gives 112 (0x70), while 8 wraps to 0
        ' and adds nothing.
        Dim FSTROBE_PROG_Field As Reflection.FieldInfo = meType.GetField("pvt_STROBE_PROG", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public Or
          Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim FSTROBE_PROG As UInt16 = FSTROBE_PROG_Field.GetValue(Me)
        regs.Add(New KeyValuePair(Of String, UInt16)("STROBE_PROG", FSTROBE_PROG))

        ' V_EN sits in bit 0 with a shift of 0, so it adds only 0 or 1.
        Dim FV_EN_Field As Reflection.FieldInfo = meType.GetField("pvt_V_EN", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public Or
          Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim FV_EN As UInt16 = FV_EN_Field.GetValue(Me)
        regs.Add(New KeyValuePair(Of String, UInt16)("V_EN", FV_EN))

        ' V_TRN is packed into bit 2 and adds 4 when set.
        Dim FV_TRN_Field As Reflection.FieldInfo = meType.GetField("pvt_V_TRN", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public Or
          Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim FV_TRN As UInt16 = FV_TRN_Field.GetValue(Me)
        ' With every one-bit field at 1 and SA_IDX and STROBE_PROG at 7, the word is 32768 + 16384
        ' + 8192 + 4096 + 1024 + 896 + 112 + 8 + 4 + 2 + 1 = 63487 (0xF7FF). That fits in 16 bits
        ' and leaves bit 11 clear.
        regs.Add(New KeyValuePair(Of String, UInt16)("V_TRN", FV_TRN))
        ' In VB, << binds tighter than And, so "And 1 << 0" is "And 1" and keeps one bit. (2 ^ 3 -
        ' 1) = 7 keeps three bits. The layout is: IO_TEST 15, RSV_CTRL_CFG 14, SCAN_MODE 13, RESET
        ' 12, SHIFTREG_ADDR_PROG 10, SA_IDX 9..7, STROBE_PROG 6..4, H_TRN 3, V_TRN 2, H_EN 1, V_EN
        ' 0. Bit 11 is never set. The terms are added, so they must never overlap, or a carry
        ' would corrupt the next field. Example: SA_IDX 5, STROBE_PROG 2 and V_EN 1 give 640 + 32
        ' + 1 = 673 (0x2A1).
        Dim regValue As UInt32 =
                                    ((CType(FIO_TEST_Field.GetValue(Me), UInt32) And 1 << 0) << 15) +
                                    ((CType(FRSV_CTRL_CFG_Field.GetValue(Me), UInt32) And 1 << 0) << 14) +
                                    ((CType(FSCAN_MODE_Field.GetValue(Me), UInt32) And 1 << 0) << 13) +
                                    ((CType(FRESET_Field.GetValue(Me), UInt32) And 1 << 0) << 12) +
                                    ((CType(FSHIFTREG_ADDR_PROG_Field.GetValue(Me), UInt32) And 1 << 0) << 10) +
                                    ((CType(FSA_IDX_Field.GetValue(Me), UInt32) And (2 ^ 3 - 1)) << 7) +
                                    ((CType(FSTROBE_PROG_Field.GetValue(Me), UInt32) And (2 ^ 3 - 1)) << 4) +
                                    ((CType(FH_TRN_Field.GetValue(Me), UInt32) And 1 << 0) << 3) +
                                    ((CType(FV_TRN_Field.GetValue(Me), UInt32) And 1 << 0) << 2) +
                                    ((CType(FH_EN_Field.GetValue(Me), UInt32) And 1 << 0) << 1) +
                                    ((CType(FV_EN_Field.GetValue(Me), UInt32) And 1 << 0) << 0) + 0
        ' The write comes after the list is built. If WriteRegister throws, the caller gets no
        ' list.
        WriteRegister(REGISTER, regValue, pvt_REGISTER_LOAD_IMMEDIATE, 255)

        ' The caller receives 12 entries: REGISTER followed by the 11 raw field values.
        Return regs

    End Function

    ''' <summary>
    ''' Packs the ENH fields into one 16-bit word and writes it to the register at REG_ENH_ADDR. The
    ''' returned list follows the same rules as in Write_CTRL_CFG: REGISTER first, then raw field
    ''' values in alphabetical order.
    ''' </summary>
    Public Overridable Function Write_ENH() As List(Of KeyValuePair(Of String, UInt16))

        ' The list is built the same way as in Write_CTRL_CFG. It ends with 12 entries: REGISTER
        ' plus 11 fields.
        Dim regs = New List(Of KeyValuePair(Of String, UInt16))

        ' If no property named REG_ENH_ADDR is found, GetProperty returns Nothing and GetValue
        ' throws NullReferenceException. The method then fails before any field is read.
        Dim REGISTER As Byte = meType.GetProperty("REG_ENH_ADDR", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public Or
           Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase).GetValue(Me)
        regs.Add(New KeyValuePair(Of String, UInt16)("REGISTER", REGISTER))

        ' RSV_ENH_15_13 keeps three bits, so 8 wraps to 0 and 9 wraps to 1. The list still shows 8
        ' or 9.
        Dim FRSV_ENH_15_13_Field As Reflection.FieldInfo = meType.GetField("pvt_RSV_ENH_15_13", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public Or
          Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim FRSV_ENH_15_13 As UInt16 = FRSV_ENH_15_13_Field.GetValue(Me)
        regs.Add(New KeyValuePair(Of String, UInt16)("RSV_ENH_15_13", FRSV_ENH_15_13))

        ' RSV_ENH_7_4 keeps four bits. A value of 15 gives 15 << 4 = 240 (0xF0), and 16 wraps to
        ' 0.
        Dim FRSV_ENH_7_4_Field As Reflection.FieldInfo = meType.GetField("pvt_RSV_ENH_7_4", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public Or
          Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim FRSV_ENH_7_4 As UInt16 = FRSV_ENH_7_4_Field.GetValue(Me)
        regs.Add(New KeyValuePair(Of String, UInt16)("RSV_ENH_7_4", FRSV_ENH_7_4))

        ' RXH_LNA1_EN is packed into bit 3 and adds 8 when set.
        Dim FRXH_LNA1_EN_Field As Reflection.FieldInfo = meType.GetField("pvt_RXH_LNA1_EN", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public Or
          Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim FRXH_LNA1_EN As UInt16 = FRXH_LNA1_EN_Field.GetValue(Me)
        regs.Add(New KeyValuePair(Of String, UInt16)("RXH_LNA1_EN", FRXH_LNA1_EN))

        ' RXH_LNA2_EN is packed into bit 2 and adds 4. Here LNA2 sits below LNA1, the reverse of
        ' the VGA pair in the upper byte.
        Dim FRXH_LNA2_EN_Field As Reflection.FieldInfo = meType.GetField("pvt_RXH_LNA2_EN", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public Or
          Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim FRXH_LNA2_EN As UInt16 = FRXH_LNA2_EN_Field.GetValue(Me)
        regs.Add(New KeyValuePair(Of String, UInt16)("RXH_LNA2_EN", FRXH_LNA2_EN))

        ' RXH_PS_EN is packed into bit 1 and adds 2.
        Dim FRXH_PS_EN_Field As Reflection.FieldInfo = meType.GetField("pvt_RXH_PS_EN", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public Or
          Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim FRXH_PS_EN As UInt16 = FRXH_PS_EN_Field.GetValue(Me)
        regs.Add(New KeyValuePair(Of String, UInt16)("RXH_PS_EN", FRXH_PS_EN))

        ' RXH_VGA_EN is packed into bit 0. With all four RX enables set, the low nibble is 8 + 4 +
        ' 2 + 1 = 15 (0xF).
        Dim FRXH_VGA_EN_Field As Reflection.FieldInfo = meType.GetField("pvt_RXH_VGA_EN", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public Or
          Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim FRXH_VGA_EN As UInt16 = FRXH_VGA_EN_Field.GetValue(Me)
        regs.Add(New KeyValuePair(Of String, UInt16)("RXH_VGA_EN", FRXH_VGA_EN))

        ' TXH_DA_EN is packed into bit 11 and adds 2048 (0x800).
        Dim FTXH_DA_EN_Field As Reflection.FieldInfo = meType.GetField("pvt_TXH_DA_EN", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public Or
          Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim FTXH_DA_EN As UInt16 = FTXH_DA_EN_Field.GetValue(Me)
        regs.Add(New KeyValuePair(Of String, UInt16)("TXH_DA_EN", FTXH_DA_EN))

        ' TXH_PA_EN is packed into bit 12, the highest of the TX enables, and adds 4096 (0x1000).
        Dim FTXH_PA_EN_Field As Reflection.FieldInfo = meType.GetField("pvt_TXH_PA_EN", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public Or
          Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim FTXH_PA_EN As UInt16 = FTXH_PA_EN_Field.GetValue(Me)
        regs.Add(New KeyValuePair(Of String, UInt16)("TXH_PA_EN", FTXH_PA_EN))

        ' TXH_PS_EN is packed into bit 10 and adds 1024 (0x400).
        Dim FTXH_PS_EN_Field As Reflection.FieldInfo = meType.GetField("pvt_TXH_PS_EN", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public Or
          Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim FTXH_PS_EN As UInt16 = FTXH_PS_EN_Field.GetValue(Me)
        regs.Add(New KeyValuePair(Of String, UInt16)("TXH_PS_EN", FTXH_PS_EN))

        ' TXH_VGA1_EN is packed into bit 8, the lowest bit of the upper byte, and adds 256
        ' (0x100).
        Dim FTXH_VGA1_EN_Field As Reflection.FieldInfo = meType.GetField("pvt_TXH_VGA1_EN", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public Or
          Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim FTXH_VGA1_EN As UInt16 = FTXH_VGA1_EN_Field.GetValue(Me)
        regs.Add(New KeyValuePair(Of String, UInt16)("TXH_VGA1_EN", FTXH_VGA1_EN))

        ' TXH_VGA2_EN is packed into bit 9 and adds 512. With all five TX enables set, they give
        ' 4096 + 2048 + 1024 + 512 + 256 = 7936 (0x1F00).
        Dim FTXH_VGA2_EN_Field As Reflection.FieldInfo = meType.GetField("pvt_TXH_VGA2_EN", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public Or
          Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim FTXH_VGA2_EN As UInt16 = FTXH_VGA2_EN_Field.GetValue(Me)
        regs.Add(New KeyValuePair(Of String, UInt16)("TXH_VGA2_EN", FTXH_VGA2_EN))

        ' All 16 bits are used. RSV_ENH_15_13 is at 15..13, TXH_PA_EN 12, TXH_DA_EN 11, TXH_PS_EN
        ' 10, TXH_VGA2_EN 9 and TXH_VGA1_EN 8. RSV_ENH_7_4 is at 7..4 with mask 15, then
        ' RXH_LNA1_EN 3, RXH_LNA2_EN 2, RXH_PS_EN 1 and RXH_VGA_EN 0. Note that VGA2 sits above
        ' VGA1. Example: RSV_ENH_15_13 = 7 alone gives 7 << 13 = 57344 (0xE000). The maximum total
        ' is 0xFFFF.
        Dim regValue As UInt32 =
                                    ((CType(FRSV_ENH_15_13_Field.GetValue(Me), UInt32) And (2 ^ 3 - 1)) << 13) +
                                    ((CType(FTXH_PA_EN_Field.GetValue(Me), UInt32) And 1 << 0) << 12) +
                                    ((CType(FTXH_DA_EN_Field.GetValue(Me), UInt32) And 1 << 0) << 11) +
                                    ((CType(FTXH_PS_EN_Field.GetValue(Me), UInt32) And 1 << 0) << 10) +
                                    ((CType(FTXH_VGA2_EN_Field.GetValue(Me), UInt32) And 1 << 0) << 9) +
                                    ((CType(FTXH_VGA1_EN_Field.GetValue(Me), UInt32) And 1 << 0) << 8) +
                                    ((CType(FRSV_ENH_7_4_Field.GetValue(Me), UInt32) And (2 ^ 4 - 1)) << 4) +
                                    ((CType(FRXH_LNA1_EN_Field.GetValue(Me), UInt32) And 1 << 0) << 3) +
                                    ((CType(FRXH_LNA2_EN_Field.GetValue(Me), UInt32) And 1 << 0) << 2) +
                                    ((CType(FRXH_PS_EN_Field.GetValue(Me), UInt32) And 1 << 0) << 1) +
                                    ((CType(FRXH_VGA_EN_Field.GetValue(Me), UInt32) And 1 << 0) << 0) + 0
        ' Sent only after every field has been read and packed. An exception in any lookup above
        ' means nothing is written.
        WriteRegister(REGISTER, regValue, pvt_REGISTER_LOAD_IMMEDIATE, 255)

        ' As in the other Write_ methods, the list holds the values as read. A bit dropped by a
        ' mask, such as bit 3 of RSV_ENH_15_13, still shows here.
        Return regs

    End Function

    ''' <summary>
    ''' Same layout and return rules as Write_ENH, but reads the TXV_, RXV_ and RSV_ENV_ fields and
    ''' writes to the register at REG_ENV_ADDR. A change to the bit layout of one of these two
    ''' methods usually needs the same change in the other.
    ''' </summary>
    Public Overridable Function Write_ENV() As List(Of KeyValuePair(Of String, UInt16))

        ' This follows the same pattern as Write_ENH, and the list ends with 12 entries.
        Dim regs = New List(Of KeyValuePair(Of String, UInt16))

        ' The address comes from REG_ENV_ADDR. It is converted to Byte, so a value above 255
        ' throws OverflowException here and no field is read.
        Dim REGISTER As Byte = meType.GetProperty("REG_ENV_ADDR", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public Or
           Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase).GetValue(Me)
        regs.Add(New KeyValuePair(Of String, UInt16)("REGISTER", REGISTER))

        ' RSV_ENV_15_13 takes the top three bits. A value of 7 on its own gives 57344 (0xE000).
        Dim FRSV_ENV_15_13_Field As Reflection.FieldInfo = meType.GetField("pvt_RSV_ENV_15_13", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public Or
          Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim FRSV_ENV_15_13 As UInt16 = FRSV_ENV_15_13_Field.GetValue(Me)
        regs.Add(New KeyValuePair(Of String, UInt16)("RSV_ENV_15_13", FRSV_ENV_15_13))

        ' RSV_ENV_7_4 fills bits 7..4. A value of 10 gives 160 (0xA0), and 17 wraps to 1, which
        ' gives 16.
        Dim FRSV_ENV_7_4_Field As Reflection.FieldInfo = meType.GetField("pvt_RSV_ENV_7_4", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public Or
          Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim FRSV_ENV_7_4 As UInt16 = FRSV_ENV_7_4_Field.GetValue(Me)
        regs.Add(New KeyValuePair(Of String, UInt16)("RSV_ENV_7_4", FRSV_ENV_7_4))

        ' RXV_LNA1_EN is packed into bit 3 and adds 8 when set.
        Dim FRXV_LNA1_EN_Field As Reflection.FieldInfo = meType.GetField("pvt_RXV_LNA1_EN", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public Or
          Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim FRXV_LNA1_EN As UInt16 = FRXV_LNA1_EN_Field.GetValue(Me)
        regs.Add(New KeyValuePair(Of String, UInt16)("RXV_LNA1_EN", FRXV_LNA1_EN))

        ' RXV_LNA2_EN is packed into bit 2 and adds 4.
        Dim FRXV_LNA2_EN_Field As Reflection.FieldInfo = meType.GetField("pvt_RXV_LNA2_EN", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public Or
          Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim FRXV_LNA2_EN As UInt16 = FRXV_LNA2_EN_Field.GetValue(Me)
        regs.Add(New KeyValuePair(Of String, UInt16)("RXV_LNA2_EN", FRXV_LNA2_EN))

        ' RXV_PS_EN is packed into bit 1 and adds 2.
        Dim FRXV_PS_EN_Field As Reflection.FieldInfo = meType.GetField("pvt_RXV_PS_EN", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public Or
          Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim FRXV_PS_EN As UInt16 = FRXV_PS_EN_Field.GetValue(Me)
        regs.Add(New KeyValuePair(Of String, UInt16)("RXV_PS_EN", FRXV_PS_EN))

        ' RXV_VGA_EN is packed into bit 0 and adds 1. The four RX enables together fill the low
        ' nibble with 15 (0xF).
        Dim FRXV_VGA_EN_Field As Reflection.FieldInfo = meType.GetField("pvt_RXV_VGA_EN", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public Or
          Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim FRXV_VGA_EN As UInt16 = FRXV_VGA_EN_Field.GetValue(Me)
        regs.Add(New KeyValuePair(Of String, UInt16)("RXV_VGA_EN", FRXV_VGA_EN))

        ' TXV_DA_EN is packed into bit 11 and adds 2048 (0x800).
        Dim FTXV_DA_EN_Field As Reflection.FieldInfo = meType.GetField("pvt_TXV_DA_EN", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public Or
          Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim FTXV_DA_EN As UInt16 = FTXV_DA_EN_Field.GetValue(Me)
        regs.Add(New KeyValuePair(Of String, UInt16)("TXV_DA_EN", FTXV_DA_EN))

        ' TXV_PA_EN is packed into bit 12 and adds 4096 (0x1000).
        Dim FTXV_PA_EN_Field As Reflection.FieldInfo = meType.GetField("pvt_TXV_PA_EN", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public Or
          Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim FTXV_PA_EN As UInt16 = FTXV_PA_EN_Field.GetValue(Me)
        regs.Add(New KeyValuePair(Of String, UInt16)("TXV_PA_EN", FTXV_PA_EN))

        ' TXV_PS_EN is packed into bit 10 and adds 1024 (0x400).
        Dim FTXV_PS_EN_Field As Reflection.FieldInfo = meType.GetField("pvt_TXV_PS_EN", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public Or
          Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim FTXV_PS_EN As UInt16 = FTXV_PS_EN_Field.GetValue(Me)
        regs.Add(New KeyValuePair(Of String, UInt16)("TXV_PS_EN", FTXV_PS_EN))

        ' TXV_VGA1_EN is packed into bit 8 and adds 256 (0x100).
        Dim FTXV_VGA1_EN_Field As Reflection.FieldInfo = meType.GetField("pvt_TXV_VGA1_EN", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public Or
          Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim FTXV_VGA1_EN As UInt16 = FTXV_VGA1_EN_Field.GetValue(Me)
        regs.Add(New KeyValuePair(Of String, UInt16)("TXV_VGA1_EN", FTXV_VGA1_EN))

        ' TXV_VGA2_EN is packed into bit 9, one above VGA1, and adds 512 (0x200).
        Dim FTXV_VGA2_EN_Field As Reflection.FieldInfo = meType.GetField("pvt_TXV_VGA2_EN", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public Or
          Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim FTXV_VGA2_EN As UInt16 = FTXV_VGA2_EN_Field.GetValue(Me)
        ' With every field at its mask, the parts are 57344 + 7936 + 240 + 15 = 65535 (0xFFFF).
        ' The shifted terms therefore cover all 16 bits with no gap and no overlap.
        regs.Add(New KeyValuePair(Of String, UInt16)("TXV_VGA2_EN", FTXV_VGA2_EN))

        ' Bit positions match Write_ENH term for term. Example: TXV_PA_EN 1 and RSV_ENV_7_4 3 give
        ' 4096 + 48 = 4144 (0x1030).
        Dim regValue As UInt32 =
                                    ((CType(FRSV_ENV_15_13_Field.GetValue(Me), UInt32) And (2 ^ 3 - 1)) << 13) +
                                    ((CType(FTXV_PA_EN_Field.GetValue(Me), UInt32) And 1 << 0) << 12) +
                                    ((CType(FTXV_DA_EN_Field.GetValue(Me), UInt32) And 1 << 0) << 11) +
                                    ((CType(FTXV_PS_EN_Field.GetValue(Me), UInt32) And 1 << 0) << 10) +
                                    ((CType(FTXV_VGA2_EN_Field.GetValue(Me), UInt32) And 1 << 0) << 9) +
                                    ((CType(FTXV_VGA1_EN_Field.GetValue(Me), UInt32) And 1 << 0) << 8) +
                                    ((CType(FRSV_ENV_7_4_Field.GetValue(Me), UInt32) And (2 ^ 4 - 1)) << 4) +
                                    ((CType(FRXV_LNA1_EN_Field.GetValue(Me), UInt32) And 1 << 0) << 3) +
                                    ((CType(FRXV_LNA2_EN_Field.GetValue(Me), UInt32) And 1 << 0) << 2) +
                                    ((CType(FRXV_PS_EN_Field.GetValue(Me), UInt32) And 1 << 0) << 1) +
                                    ((CType(FRXV_VGA_EN_Field.GetValue(Me), UInt32) And 1 << 0) << 0) + 0
        ' The WriteRegister call is the same in all four methods apart from REGISTER and regValue.
        ' A change to its other arguments has to be repeated in each of them.
        WriteRegister(REGISTER, regValue, pvt_REGISTER_LOAD_IMMEDIATE, 255)

        ' The caller gets REGISTER followed by the 11 raw field values.
        Return regs

    End Function

    ''' <summary>
    ''' Packs H1_EN to H4_EN, HLUT_PTR and HLUT_TRN into one word and writes it to the register at
    ''' REG_HLUT_ADDR. The returned list follows the same rules as in the other Write_ methods.
    ''' </summary>
    Public Overridable Function Write_HLUT() As List(Of KeyValuePair(Of String, UInt16))

        ' The list is built as in Write_CTRL_CFG, so the order of the Add calls below is the order
        ' the caller sees.
        Dim regs = New List(Of KeyValuePair(Of String, UInt16))

        ' If REG_HLUT_ADDR is not found, GetProperty returns Nothing and the GetValue call throws
        ' NullReferenceException before anything is read or written.
        Dim REGISTER As Byte = meType.GetProperty("REG_HLUT_ADDR", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public Or
           Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase).GetValue(Me)
        regs.Add(New KeyValuePair(Of String, UInt16)("REGISTER", REGISTER))

        ' H1_EN is packed into bit 0 and adds 1 when set.
        Dim FH1_EN_Field As Reflection.FieldInfo = meType.GetField("pvt_H1_EN", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public Or
          Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim FH1_EN As UInt16 = FH1_EN_Field.GetValue(Me)
        regs.Add(New KeyValuePair(Of String, UInt16)("H1_EN", FH1_EN))

        ' H2_EN is packed into bit 1 and adds 2.
        Dim FH2_EN_Field As Reflection.FieldInfo = meType.GetField("pvt_H2_EN", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public Or
          Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim FH2_EN As UInt16 = FH2_EN_Field.GetValue(Me)
        regs.Add(New KeyValuePair(Of String, UInt16)("H2_EN", FH2_EN))

        ' H3_EN is packed into bit 2 and adds 4.
        Dim FH3_EN_Field As Reflection.FieldInfo = meType.GetField("pvt_H3_EN", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public Or
          Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim FH3_EN As UInt16 = FH3_EN_Field.GetValue(Me)
        regs.Add(New KeyValuePair(Of String, UInt16)("H3_EN", FH3_EN))

        ' H4_EN is packed into bit 3 and adds 8. With all four enables set, they give 15 (0xF).
        Dim FH4_EN_Field As Reflection.FieldInfo = meType.GetField("pvt_H4_EN", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public Or
          Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim FH4_EN As UInt16 = FH4_EN_Field.GetValue(Me)
        regs.Add(New KeyValuePair(Of String, UInt16)("H4_EN", FH4_EN))

        ' HLUT_PTR is masked with LUT_ADDRESS_MAX instead of a fixed 2 ^ n - 1 and then shifted by
        ' 4. That mask must have no bits at bit 10 or above. Otherwise the shifted pointer would
        ' reach bit 14, and because the terms are added, it would carry into the bit that HLUT_TRN
        ' uses.
        Dim FHLUT_PTR_Field As Reflection.FieldInfo = meType.GetField("pvt_HLUT_PTR", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public Or
          Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim FHLUT_PTR As UInt16 = FHLUT_PTR_Field.GetValue(Me)
        regs.Add(New KeyValuePair(Of String, UInt16)("HLUT_PTR", FHLUT_PTR))

        ' HLUT_TRN is packed into bit 14 and adds 16384 (0x4000) when set.
        Dim FHLUT_TRN_Field As Reflection.FieldInfo = meType.GetField("pvt_HLUT_TRN", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public Or
          Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim FHLUT_TRN As UInt16 = FHLUT_TRN_Field.GetValue(Me)
        ' Example without a pointer: HLUT_TRN 1, H4_EN 1 and H1_EN 1 give 16384 + 8 + 1 = 16393
        ' (0x4009).
        regs.Add(New KeyValuePair(Of String, UInt16)("HLUT_TRN", FHLUT_TRN))
        ' The layout is HLUT_TRN 14, HLUT_PTR 13..4 (masked by LUT_ADDRESS_MAX), then H4_EN 3,
        ' H3_EN 2, H2_EN 1 and H1_EN 0. Bit 15 is never set. An out-of-range pointer wraps
        ' silently: 1030 And 1023 = 6, which is written as 6 << 4 = 96 (0x60), while the list
        ' still reports 1030.
        Dim regValue As UInt32 =
                                    ((CType(FHLUT_TRN_Field.GetValue(Me), UInt32) And 1 << 0) << 14) +
                                    ((CType(FHLUT_PTR_Field.GetValue(Me), UInt32) And LUT_ADDRESS_MAX) << 4) +
                                    ((CType(FH4_EN_Field.GetValue(Me), UInt32) And 1 << 0) << 3) +
                                    ((CType(FH3_EN_Field.GetValue(Me), UInt32) And 1 << 0) << 2) +
                                    ((CType(FH2_EN_Field.GetValue(Me), UInt32) And 1 << 0) << 1) +
                                    ((CType(FH1_EN_Field.GetValue(Me), UInt32) And 1 << 0) << 0) + 0
        ' The word written can differ from the listed values whenever a field exceeds its mask, as
        ' in the HLUT_PTR example above.
        WriteRegister(REGISTER, regValue, pvt_REGISTER_LOAD_IMMEDIATE, 255)

        ' Seven entries come back: REGISTER, H1_EN to H4_EN, HLUT_PTR and HLUT_TRN.
        Return regs

    End Function

End Class
