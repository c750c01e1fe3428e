' Packs the software-held field values of several device registers into the low 16 bits of a
' UInt32 and passes each word to WriteRegister. Every Write_ method follows the same path. It
' reads the register address from a property found through meType, and reads each field from a
' pvt_ instance field by reflection. It records the values in a name/value list that starts with a
' "REGISTER" entry. Then it masks and shifts the same fields into their bit positions and writes
' the word. Whatever the pvt_ fields hold when a method is called is what gets written. The
' returned list holds the values as read, which can differ from the bits sent when a value is
' wider than its field.
Imports System.Xml.XPath
Imports Microsoft.VisualBasic
Imports System.Reflection
Imports System.ComponentModel
Imports System.ComponentModel.BackgroundWorker
Imports System.Threading.Thread

Partial Public Class F5xx8
        Implements System.ComponentModel.INotifyPropertyChanged

    '
    'Child Method to Write MBIAS for F5xx8
    '
    Public Overridable Function Write_MBIAS() As List(Of KeyValuePair(Of String, UInt16))

        ' The list is built alongside the register word and returned to the caller. Its entries
        ' are the raw field values as read. The word passed to WriteRegister is built separately
        ' from masked copies of those same values.
        Dim wlist As New List(Of KeyValuePair(Of String, UInt16))

        '---------------------------------------------------------------------------
        ' Register address 
        '---------------------------------------------------------------------------
        Dim REG_ADDR As Byte = meType.GetProperty("REG_MBIAS_ADDR", BindingFlags.IgnoreCase Or BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).GetValue(Me)

        ' The address entry always comes first, under the fixed key "REGISTER". GetProperty
        ' ignores case and searches public and non-public instance properties. If no property
        ' matches, the GetValue call on the line above fails on Nothing and the method stops
        ' before any write. The Object result is narrowed to Byte at runtime, so a value outside 0
        ' to 255 raises an overflow there.
        wlist.Add(New KeyValuePair(Of String, UInt16)("REGISTER", CType(REG_ADDR, UInt16)))

        '---------------------------------------------------------------------------
        ' pvt_MBIAS_EN field from MBIAS register
        '---------------------------------------------------------------------------
        Dim MBIAS_EN_Info As FieldInfo = meType.GetField("pvt_MBIAS_EN", BindingFlags.IgnoreCase Or BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public)
        ' If no field named pvt_MBIAS_EN exists in any letter case, MBIAS_EN_Info is Nothing and
        ' this GetValue throws. Every field is read before WriteRegister is reached, so a misspelt
        ' field name stops the method with nothing written.
        Dim MBIAS_EN As UInt16 = MBIAS_EN_Info.GetValue(Me)
        ' The entry keeps the value unmasked. MBIAS_EN takes only bit 0 of the word. A stored 2 is
        ' listed as 2 but contributes 0 to the register, because 2 And 1 is 0.
        wlist.Add(New KeyValuePair(Of String, UInt16)("MBIAS_EN", MBIAS_EN))

        '---------------------------------------------------------------------------
        ' pvt_PTADJ field from MBIAS register
        '---------------------------------------------------------------------------
        Dim PTADJ_Info As FieldInfo = meType.GetField("pvt_PTADJ", BindingFlags.IgnoreCase Or BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public)
        ' The Object from GetValue is converted to UInt16 at runtime. A field holding a negative
        ' number or one above 65535 raises an overflow error here rather than being truncated.
        Dim PTADJ As UInt16 = PTADJ_Info.GetValue(Me)
        wlist.Add(New KeyValuePair(Of String, UInt16)("PTADJ", PTADJ))

        '---------------------------------------------------------------------------
        ' pvt_PTAT2_SLOPE field from MBIAS register
        '---------------------------------------------------------------------------
        Dim PTAT2_SLOPE_Info As FieldInfo = meType.GetField("pvt_PTAT2_SLOPE", BindingFlags.IgnoreCase Or BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public)
        Dim PTAT2_SLOPE As UInt16 = PTAT2_SLOPE_Info.GetValue(Me)
        ' List entries follow the alphabetical order of the field names, not their bit positions.
        ' A caller that walks the list sees PTAT2_SLOPE before SCTAT_CTRL, even though SCTAT_CTRL
        ' sits in the highest bits.
        wlist.Add(New KeyValuePair(Of String, UInt16)("PTAT2_SLOPE", PTAT2_SLOPE))

        '---------------------------------------------------------------------------
        ' pvt_SCTAT_CTRL field from MBIAS register
        '---------------------------------------------------------------------------
        Dim SCTAT_CTRL_Info As FieldInfo = meType.GetField("pvt_SCTAT_CTRL", BindingFlags.IgnoreCase Or BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public)
        Dim SCTAT_CTRL As UInt16 = SCTAT_CTRL_Info.GetValue(Me)
        wlist.Add(New KeyValuePair(Of String, UInt16)("SCTAT_CTRL", SCTAT_CTRL))

        '---------------------------------------------------------------------------
        ' pvt_SCTAT_EN field from MBIAS register
        '---------------------------------------------------------------------------
        Dim SCTAT_EN_Info As FieldInfo = meType.GetField("pvt_SCTAT_EN", BindingFlags.IgnoreCase Or BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public)
        ' The FieldInfo objects are kept in variables because the word built below reads every
        ' field a second time through them, separately from the value stored in the list.
        Dim SCTAT_EN As UInt16 = SCTAT_EN_Info.GetValue(Me)
        wlist.Add(New KeyValuePair(Of String, UInt16)("SCTAT_EN", SCTAT_EN))

        '---------------------------------------------------------------------------
        ' pvt_SCTAT_TRIM field from MBIAS register
        '---------------------------------------------------------------------------
        Dim SCTAT_TRIM_Info As FieldInfo = meType.GetField("pvt_SCTAT_TRIM", BindingFlags.IgnoreCase Or BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public)
        Dim SCTAT_TRIM As UInt16 = SCTAT_TRIM_Info.GetValue(Me)
        wlist.Add(New KeyValuePair(Of String, UInt16)("SCTAT_TRIM", SCTAT_TRIM))

        '---------------------------------------------------------------------------
        ' pvt_VBG_SEL field from MBIAS register
        '---------------------------------------------------------------------------
        Dim VBG_SEL_Info As FieldInfo = meType.GetField("pvt_VBG_SEL", BindingFlags.IgnoreCase Or BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public)
        Dim VBG_SEL As UInt16 = VBG_SEL_Info.GetValue(Me)
        ' After this last entry, the word places SCTAT_CTRL in bits 15-12, SCTAT_TRIM in 11-9,
        ' SCTAT_EN in 8, PTAT2_SLOPE in 7-5, PTADJ in 4-2, VBG_SEL in 1 and MBIAS_EN in 0, filling
        ' all 16 bits. Each mask matches its field width, so no two fields overlap and the
        ' additions act as a bitwise Or. Widening a mask without moving the shifts would let a
        ' field carry into its neighbour.
        wlist.Add(New KeyValuePair(Of String, UInt16)("VBG_SEL", VBG_SEL))

        '--------------------------------------------------------------------------
        ' Calculate the UInt32 that represents the bits to write in the register
        Dim bits_to_write As UInt32 = 0UI _
                            + ((CUInt(SCTAT_CTRL_Info.GetValue(Me)) And &HFUI) << 12) _
                            + ((CUInt(SCTAT_TRIM_Info.GetValue(Me)) And &H7UI) << 9) _
                            + ((CUInt(SCTAT_EN_Info.GetValue(Me)) And &H1UI) << 8) _
                            + ((CUInt(PTAT2_SLOPE_Info.GetValue(Me)) And &H7UI) << 5) _
                            + ((CUInt(PTADJ_Info.GetValue(Me)) And &H7UI) << 2) _
                            + ((CUInt(VBG_SEL_Info.GetValue(Me)) And &H1UI) << 1) _
                            + ((CUInt(MBIAS_EN_Info.GetValue(Me)) And &H1UI) << 0) _
                            + 0UI

        '---------------------------------------------------------------------------
        ' Write the register 
        '---------------------------------------------------------------------------
        WriteRegister(REG_ADDR, bits_to_write, pvt_REGISTER_LOAD_IMMEDIATE, &HFF)
        ' Example: SCTAT_CTRL=2, SCTAT_TRIM=5, SCTAT_EN=1, PTAT2_SLOPE=3, PTADJ=4, VBG_SEL=0,
        ' MBIAS_EN=1 give 0x2000+0xA00+0x100+0x60+0x10+0x1 = 0x2B71. If SCTAT_CTRL held 0x13
        ' instead, the 4-bit mask would keep only 3, putting 0x3000 in the word while the list
        ' still shows 0x13.
        Return wlist

    End Function
    '
    'Child Method to Write OTP_CTRL for F5xx8
    '
    Public Overridable Function Write_OTP_CTRL() As List(Of KeyValuePair(Of String, UInt16))

        ' Follows the same sequence as Write_MBIAS: look up the address, read seven OTP_CTRL
        ' fields into the list, then build one packed word and write it.
        Dim wlist As New List(Of KeyValuePair(Of String, UInt16))

        '---------------------------------------------------------------------------
        ' Register address 
        '---------------------------------------------------------------------------
        Dim REG_ADDR As Byte = meType.GetProperty("REG_OTP_CTRL_ADDR", BindingFlags.IgnoreCase Or BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).GetValue(Me)

        ' The address comes from REG_OTP_CTRL_ADDR and goes first in the list under "REGISTER". A
        ' missing property or a value above 255 stops the method before the write.
        wlist.Add(New KeyValuePair(Of String, UInt16)("REGISTER", CType(REG_ADDR, UInt16)))

        '---------------------------------------------------------------------------
        ' pvt_OTP_CUR field from OTP_CTRL register
        '---------------------------------------------------------------------------
        Dim OTP_CUR_Info As FieldInfo = meType.GetField("pvt_OTP_CUR", BindingFlags.IgnoreCase Or BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public)
        ' OTP_CUR is two bits wide in the word, so only 0 to 3 reach the register. A stored 4 is
        ' listed as 4 but written as 0.
        Dim OTP_CUR As UInt16 = OTP_CUR_Info.GetValue(Me)
        wlist.Add(New KeyValuePair(Of String, UInt16)("OTP_CUR", OTP_CUR))

        '---------------------------------------------------------------------------
        ' pvt_OTP_EN field from OTP_CTRL register
        '---------------------------------------------------------------------------
        Dim OTP_EN_Info As FieldInfo = meType.GetField("pvt_OTP_EN", BindingFlags.IgnoreCase Or BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public)
        Dim OTP_EN As UInt16 = OTP_EN_Info.GetValue(Me)
        wlist.Add(New KeyValuePair(Of String, UInt16)("OTP_EN", OTP_EN))

        '---------------------------------------------------------------------------
        ' pvt_OTP_POR field from OTP_CTRL register
        '---------------------------------------------------------------------------
        Dim OTP_POR_Info As FieldInfo = meType.GetField("pvt_OTP_POR", BindingFlags.IgnoreCase Or BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public)
        ' OTP_POR and OTP_PROG below each take a single bit. Only their lowest bit matters to the
        ' register, whatever the list shows.
        Dim OTP_POR As UInt16 = OTP_POR_Info.GetValue(Me)
        wlist.Add(New KeyValuePair(Of String, UInt16)("OTP_POR", OTP_POR))

        '---------------------------------------------------------------------------
        ' pvt_OTP_PROG field from OTP_CTRL register
        '---------------------------------------------------------------------------
        Dim OTP_PROG_Info As FieldInfo = meType.GetField("pvt_OTP_PROG", BindingFlags.IgnoreCase Or BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public)
        Dim OTP_PROG As UInt16 = OTP_PROG_Info.GetValue(Me)
        wlist.Add(New KeyValuePair(Of String, UInt16)("OTP_PROG", OTP_PROG))

        '---------------------------------------------------------------------------
        ' pvt_OTP_READ field from OTP_CTRL register
        '---------------------------------------------------------------------------
        Dim OTP_READ_Info As FieldInfo = meType.GetField("pvt_OTP_READ", BindingFlags.IgnoreCase Or BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public)
        Dim OTP_READ As UInt16 = OTP_READ_Info.GetValue(Me)
        wlist.Add(New KeyValuePair(Of String, UInt16)("OTP_READ", OTP_READ))

        '---------------------------------------------------------------------------
        ' pvt_OTP_RW_ADDRESS field from OTP_CTRL register
        '---------------------------------------------------------------------------
        Dim OTP_RW_ADDRESS_Info As FieldInfo = meType.GetField("pvt_OTP_RW_ADDRESS", BindingFlags.IgnoreCase Or BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public)
        ' OTP_RW_ADDRESS occupies four bits, so 0 to 15 pass through unchanged. A value of 16 is
        ' listed as 16 but lands in the word as 0, silently selecting the same bits as 0.
        Dim OTP_RW_ADDRESS As UInt16 = OTP_RW_ADDRESS_Info.GetValue(Me)
        wlist.Add(New KeyValuePair(Of String, UInt16)("OTP_RW_ADDRESS", OTP_RW_ADDRESS))

        '---------------------------------------------------------------------------
        ' pvt_OTP_WR_BIT field from OTP_CTRL register
        '---------------------------------------------------------------------------
        Dim OTP_WR_BIT_Info As FieldInfo = meType.GetField("pvt_OTP_WR_BIT", BindingFlags.IgnoreCase Or BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public)
        Dim OTP_WR_BIT As UInt16 = OTP_WR_BIT_Info.GetValue(Me)
        ' The word places OTP_WR_BIT in bits 12-10, OTP_RW_ADDRESS in 9-6, OTP_PROG in 5, OTP_POR
        ' in 4, OTP_CUR in 3-2, OTP_READ in 1 and OTP_EN in 0. No field reaches bits 15-13, so
        ' they are always written as 0.
        wlist.Add(New KeyValuePair(Of String, UInt16)("OTP_WR_BIT", OTP_WR_BIT))

        '--------------------------------------------------------------------------
        ' Calculate the UInt32 that represents the bits to write in the register
        Dim bits_to_write As UInt32 = 0UI _
                            + ((CUInt(OTP_WR_BIT_Info.GetValue(Me)) And &H7UI) << 10) _
                            + ((CUInt(OTP_RW_ADDRESS_Info.GetValue(Me)) And &HFUI) << 6) _
                            + ((CUInt(OTP_PROG_Info.GetValue(Me)) And &H1UI) << 5) _
                            + ((CUInt(OTP_POR_Info.GetValue(Me)) And &H1UI) << 4) _
                            + ((CUInt(OTP_CUR_Info.GetValue(Me)) And &H3UI) << 2) _
                            + ((CUInt(OTP_READ_Info.GetValue(Me)) And &H1UI) << 1) _
                            + ((CUInt(OTP_EN_Info.GetValue(Me)) And &H1UI) << 0) _
                            + 0UI

        '---------------------------------------------------------------------------
        ' Write the register 
        '---------------------------------------------------------------------------
        WriteRegister(REG_ADDR, bits_to_write, pvt_REGISTER_LOAD_IMMEDIATE, &HFF)
        ' Example: OTP_WR_BIT=4, OTP_RW_ADDRESS=9, OTP_PROG=1, OTP_POR=0, OTP_CUR=0, OTP_READ=0,
        ' OTP_EN=1 give 0x1000 + 0x240 + 0x20 + 0x1 = 0x1261.
        Return wlist

    End Function
    '
    'Child Method to Write PCM_CTRL for F5xx8
    '
    Public Overridable Function Write_PCM_CTRL() As List(Of KeyValuePair(Of String, UInt16))

        ' Writes the three PCM_CTRL fields with the same read, record, pack and write sequence as
        ' the other methods in this class.
        Dim wlist As New List(Of KeyValuePair(Of String, UInt16))

        '---------------------------------------------------------------------------
        ' Register address 
        '---------------------------------------------------------------------------
        Dim REG_ADDR As Byte = meType.GetProperty("REG_PCM_CTRL_ADDR", BindingFlags.IgnoreCase Or BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).GetValue(Me)

        ' The "REGISTER" entry holds the address read from REG_PCM_CTRL_ADDR, widened from Byte to
        ' UInt16 so it fits the list's value type.
        wlist.Add(New KeyValuePair(Of String, UInt16)("REGISTER", CType(REG_ADDR, UInt16)))

        '---------------------------------------------------------------------------
        ' pvt_PCM_CH_SEL field from PCM_CTRL register
        '---------------------------------------------------------------------------
        Dim PCM_CH_SEL_Info As FieldInfo = meType.GetField("pvt_PCM_CH_SEL", BindingFlags.IgnoreCase Or BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public)
        ' PCM_CH_SEL has two bits in the word, covering values 0 to 3. Anything larger is reduced
        ' by the mask, for example 5 becomes 1.
        Dim PCM_CH_SEL As UInt16 = PCM_CH_SEL_Info.GetValue(Me)
        wlist.Add(New KeyValuePair(Of String, UInt16)("PCM_CH_SEL", PCM_CH_SEL))

        '---------------------------------------------------------------------------
        ' pvt_PCM_CLK_DIV field from PCM_CTRL register
        '---------------------------------------------------------------------------
        Dim PCM_CLK_DIV_Info As FieldInfo = meType.GetField("pvt_PCM_CLK_DIV", BindingFlags.IgnoreCase Or BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public)
        Dim PCM_CLK_DIV As UInt16 = PCM_CLK_DIV_Info.GetValue(Me)
        wlist.Add(New KeyValuePair(Of String, UInt16)("PCM_CLK_DIV", PCM_CLK_DIV))

        '---------------------------------------------------------------------------
        ' pvt_PCM_START field from PCM_CTRL register
        '---------------------------------------------------------------------------
        Dim PCM_START_Info As FieldInfo = meType.GetField("pvt_PCM_START", BindingFlags.IgnoreCase Or BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public)
        Dim PCM_START As UInt16 = PCM_START_Info.GetValue(Me)
        ' The word places PCM_CLK_DIV in bits 6-3, PCM_CH_SEL in 2-1 and PCM_START in 0. Bits 15-7
        ' are always written as 0. Because PCM_START shares the same write as the other two
        ' fields, the divider and channel are sent together with it in one call.
        wlist.Add(New KeyValuePair(Of String, UInt16)("PCM_START", PCM_START))

        '--------------------------------------------------------------------------
        ' Calculate the UInt32 that represents the bits to write in the register
        Dim bits_to_write As UInt32 = 0UI _
                            + ((CUInt(PCM_CLK_DIV_Info.GetValue(Me)) And &HFUI) << 3) _
                            + ((CUInt(PCM_CH_SEL_Info.GetValue(Me)) And &H3UI) << 1) _
                            + ((CUInt(PCM_START_Info.GetValue(Me)) And &H1UI) << 0) _
                            + 0UI

        '---------------------------------------------------------------------------
        ' Write the register 
        '---------------------------------------------------------------------------
        WriteRegister(REG_ADDR, bits_to_write, pvt_REGISTER_LOAD_IMMEDIATE, &HFF)
        ' Example: PCM_CLK_DIV=5, PCM_CH_SEL=2, PCM_START=1 give 0x28 + 0x4 + 0x1 = 0x2D. A
        ' PCM_CLK_DIV of 17 would be masked to 1 and give 0x08 in place of 0x28.
        Return wlist

    End Function
    '
    'Child Method to Write PDETH for F5xx8
    '
    Public Overridable Function Write_PDETH() As List(Of KeyValuePair(Of String, UInt16))

        ' Writes the PDETH register from five fields by the same sequence as Write_MBIAS.
        Dim wlist As New List(Of KeyValuePair(Of String, UInt16))

        '---------------------------------------------------------------------------
        ' Register address 
        '---------------------------------------------------------------------------
        Dim REG_ADDR As Byte = meType.GetProperty("REG_PDETH_ADDR", BindingFlags.IgnoreCase Or BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).GetValue(Me)

        ' The address is read from REG_PDETH_ADDR and recorded first under the "REGISTER" key.
        wlist.Add(New KeyValuePair(Of String, UInt16)("REGISTER", CType(REG_ADDR, UInt16)))

        '---------------------------------------------------------------------------
        ' pvt_PDETH_AMPEN field from PDETH register
        '---------------------------------------------------------------------------
        Dim PDETH_AMPEN_Info As FieldInfo = meType.GetField("pvt_PDETH_AMPEN", BindingFlags.IgnoreCase Or BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public)
        Dim PDETH_AMPEN As UInt16 = PDETH_AMPEN_Info.GetValue(Me)
        wlist.Add(New KeyValuePair(Of String, UInt16)("PDETH_AMPEN", PDETH_AMPEN))

        '---------------------------------------------------------------------------
        ' pvt_PDETH_ATEST field from PDETH register
        '---------------------------------------------------------------------------
        Dim PDETH_ATEST_Info As FieldInfo = meType.GetField("pvt_PDETH_ATEST", BindingFlags.IgnoreCase Or BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public)
        Dim PDETH_ATEST As UInt16 = PDETH_ATEST_Info.GetValue(Me)
        wlist.Add(New KeyValuePair(Of String, UInt16)("PDETH_ATEST", PDETH_ATEST))

        '---------------------------------------------------------------------------
        ' pvt_PDETH_RANGE field from PDETH register
        '---------------------------------------------------------------------------
        Dim PDETH_RANGE_Info As FieldInfo = meType.GetField("pvt_PDETH_RANGE", BindingFlags.IgnoreCase Or BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public)
        Dim PDETH_RANGE As UInt16 = PDETH_RANGE_Info.GetValue(Me)
        wlist.Add(New KeyValuePair(Of String, UInt16)("PDETH_RANGE", PDETH_RANGE))

        '---------------------------------------------------------------------------
        ' pvt_RSV_PDETH field from PDETH register
        '---------------------------------------------------------------------------
        Dim RSV_PDETH_Info As FieldInfo = meType.GetField("pvt_RSV_PDETH", BindingFlags.IgnoreCase Or BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public)
        Dim RSV_PDETH As UInt16 = RSV_PDETH_Info.GetValue(Me)
        ' RSV_PDETH fills the whole upper byte of the word. Whatever the field holds in its low
        ' eight bits is written there, so it must be kept at the value the register expects rather
        ' than left arbitrary.
        wlist.Add(New KeyValuePair(Of String, UInt16)("RSV_PDETH", RSV_PDETH))

        '---------------------------------------------------------------------------
        ' pvt_SW_BIAS_H field from PDETH register
        '---------------------------------------------------------------------------
        Dim SW_BIAS_H_Info As FieldInfo = meType.GetField("pvt_SW_BIAS_H", BindingFlags.IgnoreCase Or BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public)
        Dim SW_BIAS_H As UInt16 = SW_BIAS_H_Info.GetValue(Me)
        ' The word places RSV_PDETH in bits 15-8, PDETH_ATEST in 7-5, PDETH_RANGE in 4-3,
        ' PDETH_AMPEN in 2 and SW_BIAS_H in 1-0, covering all 16 bits without overlap.
        wlist.Add(New KeyValuePair(Of String, UInt16)("SW_BIAS_H", SW_BIAS_H))

        '--------------------------------------------------------------------------
        ' Calculate the UInt32 that represents the bits to write in the register
        Dim bits_to_write As UInt32 = 0UI _
                            + ((CUInt(RSV_PDETH_Info.GetValue(Me)) And &HFFUI) << 8) _
                            + ((CUInt(PDETH_ATEST_Info.GetValue(Me)) And &H7UI) << 5) _
                            + ((CUInt(PDETH_RANGE_Info.GetValue(Me)) And &H3UI) << 3) _
                            + ((CUInt(PDETH_AMPEN_Info.GetValue(Me)) And &H1UI) << 2) _
                            + ((CUInt(SW_BIAS_H_Info.GetValue(Me)) And &H3UI) << 0) _
                            + 0UI

        '---------------------------------------------------------------------------
        ' Write the register 
        '---------------------------------------------------------------------------
        WriteRegister(REG_ADDR, bits_to_write, pvt_REGISTER_LOAD_IMMEDIATE, &HFF)
        ' Example: RSV_PDETH=0, PDETH_ATEST=1, PDETH_RANGE=3, PDETH_AMPEN=1, SW_BIAS_H=2 give 0x20
        ' + 0x18 + 0x4 + 0x2 = 0x3E. With RSV_PDETH=0x1A5 only 0xA5 survives the mask, giving
        ' 0xA53E.
        Return wlist

    End Function
    '
    'Child Method to Write PDETV for F5xx8
    '
    Public Overridable Function Write_PDETV() As List(Of KeyValuePair(Of String, UInt16))

        ' Uses the same field widths and bit layout as Write_PDETH, but reads a separate address
        ' property and its own pvt_ fields. A change to one layout does not carry over to the
        ' other.
        Dim wlist As New List(Of KeyValuePair(Of String, UInt16))

        '---------------------------------------------------------------------------
        ' Register address 
        '---------------------------------------------------------------------------
        Dim REG_ADDR As Byte = meType.GetProperty("REG_PDETV_ADDR", BindingFlags.IgnoreCase Or BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).GetValue(Me)

        ' The address is read from REG_PDETV_ADDR and recorded first under the "REGISTER" key.
        wlist.Add(New KeyValuePair(Of String, UInt16)("REGISTER", CType(REG_ADDR, UInt16)))

        '---------------------------------------------------------------------------
        ' pvt_PDETV_AMPEN field from PDETV register
        '---------------------------------------------------------------------------
        Dim PDETV_AMPEN_Info As FieldInfo = meType.GetField("pvt_PDETV_AMPEN", BindingFlags.IgnoreCase Or BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public)
        Dim PDETV_AMPEN As UInt16 = PDETV_AMPEN_Info.GetValue(Me)
        wlist.Add(New KeyValuePair(Of String, UInt16)("PDETV_AMPEN", PDETV_AMPEN))

        '---------------------------------------------------------------------------
        ' pvt_PDETV_ATEST field from PDETV register
        '---------------------------------------------------------------------------
        Dim PDETV_ATEST_Info As FieldInfo = meType.GetField("pvt_PDETV_ATEST", BindingFlags.IgnoreCase Or BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public)
        Dim PDETV_ATEST As UInt16 = PDETV_ATEST_Info.GetValue(Me)
        wlist.Add(New KeyValuePair(Of String, UInt16)("PDETV_ATEST", PDETV_ATEST))

        '---------------------------------------------------------------------------
        ' pvt_PDETV_RANGE field from PDETV register
        '---------------------------------------------------------------------------
        Dim PDETV_RANGE_Info As FieldInfo = meType.GetField("pvt_PDETV_RANGE", BindingFlags.IgnoreCase Or BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public)
        Dim PDETV_RANGE As UInt16 = PDETV_RANGE_Info.GetValue(Me)
        wlist.Add(New KeyValuePair(Of String, UInt16)("PDETV_RANGE", PDETV_RANGE))

        '---------------------------------------------------------------------------
        ' pvt_RSV_PDETV field from PDETV register
        '---------------------------------------------------------------------------
        Dim RSV_PDETV_Info As FieldInfo = meType.GetField("pvt_RSV_PDETV", BindingFlags.IgnoreCase Or BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public)
        Dim RSV_PDETV As UInt16 = RSV_PDETV_Info.GetValue(Me)
        ' RSV_PDETV is listed unmasked. Only its low eight bits reach the register, in the upper
        ' byte of the word.
        wlist.Add(New KeyValuePair(Of String, UInt16)("RSV_PDETV", RSV_PDETV))

        '---------------------------------------------------------------------------
        ' pvt_SW_BIAS_V field from PDETV register
        '---------------------------------------------------------------------------
        Dim SW_BIAS_V_Info As FieldInfo = meType.GetField("pvt_SW_BIAS_V", BindingFlags.IgnoreCase Or BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public)
        Dim SW_BIAS_V As UInt16 = SW_BIAS_V_Info.GetValue(Me)
        ' The word places RSV_PDETV in bits 15-8, PDETV_ATEST in 7-5, PDETV_RANGE in 4-3,
        ' PDETV_AMPEN in 2 and SW_BIAS_V in 1-0, the same positions as the PDETH word.
        wlist.Add(New KeyValuePair(Of String, UInt16)("SW_BIAS_V", SW_BIAS_V))

        '--------------------------------------------------------------------------
        ' Calculate the UInt32 that represents the bits to write in the register
        Dim bits_to_write As UInt32 = 0UI _
                            + ((CUInt(RSV_PDETV_Info.GetValue(Me)) And &HFFUI) << 8) _
                            + ((CUInt(PDETV_ATEST_Info.GetValue(Me)) And &H7UI) << 5) _
                            + ((CUInt(PDETV_RANGE_Info.GetValue(Me)) And &H3UI) << 3) _
                            + ((CUInt(PDETV_AMPEN_Info.GetValue(Me)) And &H1UI) << 2) _
                            + ((CUInt(SW_BIAS_V_Info.GetValue(Me)) And &H3UI) << 0) _
                            + 0UI

        '---------------------------------------------------------------------------
        ' Write the register 
        '---------------------------------------------------------------------------
        WriteRegister(REG_ADDR, bits_to_write, pvt_REGISTER_LOAD_IMMEDIATE, &HFF)
        ' Example: RSV_PDETV=0, PDETV_ATEST=2, PDETV_RANGE=1, PDETV_AMPEN=0, SW_BIAS_V=3 give 0x40
        ' + 0x08 + 0x3 = 0x4B.
        Return wlist

    End Function
    '
    'Child Method to Write RXH_BIAS for F5xx8
    '
    Public Overridable Function Write_RXH_BIAS(ByRef channel As Byte) As List(Of KeyValuePair(Of String, UInt16))

        ' The only parameterised write in this class. The channel number selects which set of
        ' registers and fields is used. It is passed ByRef but is only read, never reassigned.
        Dim wlist As New List(Of KeyValuePair(Of String, UInt16))

        '---------------------------------------------------------------------------
        ' Register address 
        '---------------------------------------------------------------------------
        Dim REG_ADDR As Byte = meType.GetProperty(String.Format("REG_RXH_BIAS_{0}_ADDR", channel), BindingFlags.IgnoreCase Or BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).GetValue(Me)

        ' The property name is built by formatting the Byte in decimal with no padding. Channel 3
        ' looks up REG_RXH_BIAS_3_ADDR, so a property named with a leading zero would not be found
        ' and the method would stop before writing.
        wlist.Add(New KeyValuePair(Of String, UInt16)("REGISTER", CType(REG_ADDR, UInt16)))

        '---------------------------------------------------------------------------
        ' pvt_RSV_RXH_BIAS_xxx field from RXH_BIAS_xxx register
        '---------------------------------------------------------------------------
        Dim RSV_RXH_BIAS_Info As FieldInfo = meType.GetField(String.Format("pvt_RSV_RXH_BIAS_{0}", channel), BindingFlags.IgnoreCase Or BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public)
        Dim RSV_RXH_BIAS As UInt16 = RSV_RXH_BIAS_Info.GetValue(Me)
        ' Field list keys carry the same channel suffix, for example RSV_RXH_BIAS_3. The
        ' "REGISTER" key has no suffix, so the address entry is the only one that names the
        ' channel indirectly.
        wlist.Add(New KeyValuePair(Of String, UInt16)(String.Format("RSV_RXH_BIAS_{0}", channel), RSV_RXH_BIAS))

        '---------------------------------------------------------------------------
        ' pvt_RXH_CH_BIAS_xxx field from RXH_BIAS_xxx register
        '---------------------------------------------------------------------------
        Dim RXH_CH_BIAS_Info As FieldInfo = meType.GetField(String.Format("pvt_RXH_CH_BIAS_{0}", channel), BindingFlags.IgnoreCase Or BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public)
        Dim RXH_CH_BIAS As UInt16 = RXH_CH_BIAS_Info.GetValue(Me)
        ' RXH_CH_BIAS is three bits wide, so values 0 to 7 are written as given. A value of 8 is
        ' listed as 8 but written as 0.
        wlist.Add(New KeyValuePair(Of String, UInt16)(String.Format("RXH_CH_BIAS_{0}", channel), RXH_CH_BIAS))

        '---------------------------------------------------------------------------
        ' pvt_RXH_GAIN_MODE_xxx field from RXH_BIAS_xxx register
        '---------------------------------------------------------------------------
        Dim RXH_GAIN_MODE_Info As FieldInfo = meType.GetField(String.Format("pvt_RXH_GAIN_MODE_{0}", channel), BindingFlags.IgnoreCase Or BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public)
        Dim RXH_GAIN_MODE As UInt16 = RXH_GAIN_MODE_Info.GetValue(Me)
        ' The word places RSV_RXH_BIAS in bits 15-4 (twelve bits), RXH_GAIN_MODE in bit 3 and
        ' RXH_CH_BIAS in bits 2-0. The three fields together fill all 16 bits.
        wlist.Add(New KeyValuePair(Of String, UInt16)(String.Format("RXH_GAIN_MODE_{0}", channel), RXH_GAIN_MODE))

        '--------------------------------------------------------------------------
        ' Calculate the UInt32 that represents the bits to write in the register
        Dim bits_to_write As UInt32 = 0UI _
                            + ((CUInt(RSV_RXH_BIAS_Info.GetValue(Me)) And &HFFFUI) << 4) _
                            + ((CUInt(RXH_GAIN_MODE_Info.GetValue(Me)) And &H1UI) << 3) _
                            + ((CUInt(RXH_CH_BIAS_Info.GetValue(Me)) And &H7UI) << 0) _
                            + 0UI

        '---------------------------------------------------------------------------
        ' Write the register 
        '---------------------------------------------------------------------------
        WriteRegister(REG_ADDR, bits_to_write, pvt_REGISTER_LOAD_IMMEDIATE, &HFF)
        ' Example for any channel: RSV_RXH_BIAS=0, RXH_GAIN_MODE=1, RXH_CH_BIAS=5 give 0x8 + 0x5 =
        ' 0xD. RSV_RXH_BIAS=0x123 would add 0x1230, giving 0x123D.
        Return wlist

    End Function
    '
    'Child Method to Write RXH_LNA for F5xx8
    '
    Public Overridable Function Write_RXH_LNA() As List(Of KeyValuePair(Of String, UInt16))

        ' Writes the RXH_LNA register from seven fields by the same sequence, with a single fixed
        ' address rather than a per-channel one.
        Dim wlist As New List(Of KeyValuePair(Of String, UInt16))

        '---------------------------------------------------------------------------
        ' Register address 
        '---------------------------------------------------------------------------
        Dim REG_ADDR As Byte = meType.GetProperty("REG_RXH_LNA_ADDR", BindingFlags.IgnoreCase Or BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).GetValue(Me)

        ' The address is read from REG_RXH_LNA_ADDR and recorded first under the "REGISTER" key.
        wlist.Add(New KeyValuePair(Of String, UInt16)("REGISTER", CType(REG_ADDR, UInt16)))

        '---------------------------------------------------------------------------
        ' pvt_RSV_RXH_LNA field from RXH_LNA register
        '---------------------------------------------------------------------------
        Dim RSV_RXH_LNA_Info As FieldInfo = meType.GetField("pvt_RSV_RXH_LNA", BindingFlags.IgnoreCase Or BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public)
        Dim RSV_RXH_LNA As UInt16 = RSV_RXH_LNA_Info.GetValue(Me)
        wlist.Add(New KeyValuePair(Of String, UInt16)("RSV_RXH_LNA", RSV_RXH_LNA))

        '---------------------------------------------------------------------------
        ' pvt_RXH_LINMODE field from RXH_LNA register
        '---------------------------------------------------------------------------
        Dim RXH_LINMODE_Info As FieldInfo = meType.GetField("pvt_RXH_LINMODE", BindingFlags.IgnoreCase Or BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public)
        Dim RXH_LINMODE As UInt16 = RXH_LINMODE_Info.GetValue(Me)
        wlist.Add(New KeyValuePair(Of String, UInt16)("RXH_LINMODE", RXH_LINMODE))

        '---------------------------------------------------------------------------
        ' pvt_RXH_LINMODE_EXTPINEN field from RXH_LNA register
        '---------------------------------------------------------------------------
        Dim RXH_LINMODE_EXTPINEN_Info As FieldInfo = meType.GetField("pvt_RXH_LINMODE_EXTPINEN", BindingFlags.IgnoreCase Or BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public)
        Dim RXH_LINMODE_EXTPINEN As UInt16 = RXH_LINMODE_EXTPINEN_Info.GetValue(Me)
        ' RXH_LINMODE_EXTPINEN takes bit 0 of the word. RXH_LINMODE, read just above, takes bits
        ' 2-1, so the two fields are adjacent but never overlap.
        wlist.Add(New KeyValuePair(Of String, UInt16)("RXH_LINMODE_EXTPINEN", RXH_LINMODE_EXTPINEN))

        '---------------------------------------------------------------------------
        ' pvt_RXH_LNA1_BIAS field from RXH_LNA register
        '---------------------------------------------------------------------------
        Dim RXH_LNA1_BIAS_Info As FieldInfo = meType.GetField("pvt_RXH_LNA1_BIAS", BindingFlags.IgnoreCase Or BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public)
        Dim RXH_LNA1_BIAS As UInt16 = RXH_LNA1_BIAS_Info.GetValue(Me)
        wlist.Add(New KeyValuePair(Of String, UInt16)("RXH_LNA1_BIAS", RXH_LNA1_BIAS))

        '---------------------------------------------------------------------------
        ' pvt_RXH_LNA1_PT field from RXH_LNA register
        '---------------------------------------------------------------------------
        Dim RXH_LNA1_PT_Info As FieldInfo = meType.GetField("pvt_RXH_LNA1_PT", BindingFlags.IgnoreCase Or BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public)
        Dim RXH_LNA1_PT As UInt16 = RXH_LNA1_PT_Info.GetValue(Me)
        ' RXH_LNA1_PT and RXH_LNA2_PT are single-bit fields. Each contributes only its lowest bit
        ' to the word.
        wlist.Add(New KeyValuePair(Of String, UInt16)("RXH_LNA1_PT", RXH_LNA1_PT))

        '---------------------------------------------------------------------------
        ' pvt_RXH_LNA2_BIAS field from RXH_LNA register
        '---------------------------------------------------------------------------
        Dim RXH_LNA2_BIAS_Info As FieldInfo = meType.GetField("pvt_RXH_LNA2_BIAS", BindingFlags.IgnoreCase Or BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public)
        Dim RXH_LNA2_BIAS As UInt16 = RXH_LNA2_BIAS_Info.GetValue(Me)
        wlist.Add(New KeyValuePair(Of String, UInt16)("RXH_LNA2_BIAS", RXH_LNA2_BIAS))

        '---------------------------------------------------------------------------
        ' pvt_RXH_LNA2_PT field from RXH_LNA register
        '---------------------------------------------------------------------------
        Dim RXH_LNA2_PT_Info As FieldInfo = meType.GetField("pvt_RXH_LNA2_PT", BindingFlags.IgnoreCase Or BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public)
        Dim RXH_LNA2_PT As UInt16 = RXH_LNA2_PT_Info.GetValue(Me)
        ' The word places RSV_RXH_LNA in bits 15-12, RXH_LNA2_PT in 11, RXH_LNA2_BIAS in 10-8,
        ' RXH_LNA1_PT in 7, RXH_LNA1_BIAS in 6-3, RXH_LINMODE in 2-1 and RXH_LINMODE_EXTPINEN in
        ' 0. The four-bit RXH_LNA1_BIAS is wider than the three-bit RXH_LNA2_BIAS.
        wlist.Add(New KeyValuePair(Of String, UInt16)("RXH_LNA2_PT", RXH_LNA2_PT))

        '--------------------------------------------------------------------------
        ' Calculate the UInt32 that represents the bits to write in the register
        Dim bits_to_write As UInt32 = 0UI _
                            + ((CUInt(RSV_RXH_LNA_Info.GetValue(Me)) And &HFUI) << 12) _
                            + ((CUInt(RXH_LNA2_PT_Info.GetValue(Me)) And &H1UI) << 11) _
                            + ((CUInt(RXH_LNA2_BIAS_Info.GetValue(Me)) And &H7UI) << 8) _
                            + ((CUInt(RXH_LNA1_PT_Info.GetValue(Me)) And &H1UI) << 7) _
                            + ((CUInt(RXH_LNA1_BIAS_Info.GetValue(Me)) And &HFUI) << 3) _
                            + ((CUInt(RXH_LINMODE_Info.GetValue(Me)) And &H3UI) << 1) _
                            + ((CUInt(RXH_LINMODE_EXTPINEN_Info.GetValue(Me)) And &H1UI) << 0) _
                            + 0UI

        '---------------------------------------------------------------------------
        ' Write the register 
        '---------------------------------------------------------------------------
        WriteRegister(REG_ADDR, bits_to_write, pvt_REGISTER_LOAD_IMMEDIATE, &HFF)
        ' Example: RSV_RXH_LNA=0, RXH_LNA2_PT=1, RXH_LNA2_BIAS=6, RXH_LNA1_PT=0, RXH_LNA1_BIAS=9,
        ' RXH_LINMODE=1, RXH_LINMODE_EXTPINEN=0 give 0x800 + 0x600 + 0x48 + 0x2 = 0xE4A.
        Return wlist

    End Function
End Class
