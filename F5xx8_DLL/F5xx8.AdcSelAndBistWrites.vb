' Packs cached one-bit settings into the ADC_SEL1, ADC_SEL2 and BIST register words and sends each
' word to the device. Each Write_ method first gets the register address from a property named
' REG_*_ADDR on the Type held in meType. It then reads the matching pvt_ fields by name through
' reflection and records each name and value in a list. It ORs bit 0 of each field into a fixed
' position of dataOut, and passes the word to WriteRegister with pvt_REGISTER_LOAD_IMMEDIATE and
' 255. Nothing in these methods assigns those fields, so they must hold the wanted values before
' the matching Write_ method is called.
Imports System.ComponentModel
Imports System.Runtime.CompilerServices
Imports System.Threading
Partial Public Class F5xx8
    Implements System.ComponentModel.INotifyPropertyChanged
#Region "Revision History"

    '-------------------------------------------------------------------
    'This class provides reading from and writing to the registers of
    ' the FE5218LV chip.
    '
    'The properties of the object should never be set directly.  
    'Use the functions just like a device driver would be used 
    'because another thread may have an update pending.

#End Region 'Revision History

    '******************************************************************************
    '*                     R   E   G   I   S   T   E   R   S
    '******************************************************************************

    '************************
    '*  ADC_SEL Registers    *
    '************************
    ' ADC_SEL1


    ' ADC_SEL2 Register

    '*******************
    '*  BIST Register  *
    '*******************


    Public Overridable Function Write_ADC_SEL1() As List(Of KeyValuePair(Of String, UShort))
        ' Builds the ADC_SEL1 word from sixteen one-bit fields. EXT_7 down to EXT_1 fill bits 15
        ' to 9, TSENSE_H4 to H1 fill bits 8 to 5, TSENSE_V4 to V1 fill bits 4 to 1, and
        ' TSENSE_CORE fills bit 0. The returned list holds seventeen pairs: REGISTER first, then
        ' the fields in the order they are read.
        Dim list As New List(Of KeyValuePair(Of String, UShort))

        ' addr is a Byte, so any address this method can write lies in 0 to 255.
        Dim addr As Byte
        Dim prop As Reflection.PropertyInfo

        'Get Register address
        prop = meType.GetProperty("REG_ADC_SEL1_ADDR", System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.IgnoreCase)
        ' The lookup above matches public or non-public instance properties and ignores case. If
        ' no property matches, prop is Nothing and this call throws before anything is written.
        ' CByte raises an OverflowException for a value outside 0 to 255.
        addr = CByte(prop.GetValue(Me))
        ' The address goes in first, under the key REGISTER and widened to UShort, so callers find
        ' it at index 0 of the returned list.
        list.Add(New KeyValuePair(Of String, UShort)("REGISTER", addr))

#Region "Bit data"
        Dim fldEXT_1 As Reflection.FieldInfo
        Dim fldEXT_2 As Reflection.FieldInfo
        Dim fldEXT_3 As Reflection.FieldInfo
        Dim fldEXT_4 As Reflection.FieldInfo
        Dim fldEXT_5 As Reflection.FieldInfo
        Dim fldEXT_6 As Reflection.FieldInfo
        Dim fldEXT_7 As Reflection.FieldInfo
        Dim fldTSENSE_CORE As Reflection.FieldInfo
        Dim fldTSENSE_H1 As Reflection.FieldInfo
        Dim fldTSENSE_H2 As Reflection.FieldInfo
        Dim fldTSENSE_H3 As Reflection.FieldInfo
        Dim fldTSENSE_H4 As Reflection.FieldInfo
        Dim fldTSENSE_V1 As Reflection.FieldInfo
        Dim fldTSENSE_V2 As Reflection.FieldInfo
        Dim fldTSENSE_V3 As Reflection.FieldInfo
        Dim fldTSENSE_V4 As Reflection.FieldInfo
        Dim valueEXT_1 As UShort
        Dim valueEXT_2 As UShort
        Dim valueEXT_3 As UShort
        Dim valueEXT_4 As UShort
        Dim valueEXT_5 As UShort
        Dim valueEXT_6 As UShort
        Dim valueEXT_7 As UShort
        Dim valueTSENSE_CORE As UShort
        Dim valueTSENSE_H1 As UShort
        Dim valueTSENSE_H2 As UShort
        Dim valueTSENSE_H3 As UShort
        Dim valueTSENSE_H4 As UShort
        Dim valueTSENSE_V1 As UShort
        Dim valueTSENSE_V2 As UShort
        Dim valueTSENSE_V3 As UShort
        Dim valueTSENSE_V4 As UShort

        'Get Field Value
        fldEXT_1 = meType.GetField("pvt_EXT_1", System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.IgnoreCase)
        ' CUShort throws an OverflowException if the stored value is negative or above 65535. An
        ' out-of-range field therefore stops the method here, before any register write is issued.
        ' If the name matches no field, fldEXT_1 is Nothing and this line throws.
        valueEXT_1 = CUShort(fldEXT_1.GetValue(Me))
        ' The list records the whole field value, not just the bit packed below. A field holding 2
        ' appears here as 2 but contributes 0 to the written word.
        list.Add(New KeyValuePair(Of String, UShort)("EXT_1", valueEXT_1))

        fldEXT_2 = meType.GetField("pvt_EXT_2", System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.IgnoreCase)
        valueEXT_2 = CUShort(fldEXT_2.GetValue(Me))
        list.Add(New KeyValuePair(Of String, UShort)("EXT_2", valueEXT_2))

        fldEXT_3 = meType.GetField("pvt_EXT_3", System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.IgnoreCase)
        valueEXT_3 = CUShort(fldEXT_3.GetValue(Me))
        list.Add(New KeyValuePair(Of String, UShort)("EXT_3", valueEXT_3))

        fldEXT_4 = meType.GetField("pvt_EXT_4", System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.IgnoreCase)
        valueEXT_4 = CUShort(fldEXT_4.GetValue(Me))
        list.Add(New KeyValuePair(Of String, UShort)("EXT_4", valueEXT_4))

        fldEXT_5 = meType.GetField("pvt_EXT_5", System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.IgnoreCase)
        valueEXT_5 = CUShort(fldEXT_5.GetValue(Me))
        list.Add(New KeyValuePair(Of String, UShort)("EXT_5", valueEXT_5))

        fldEXT_6 = meType.GetField("pvt_EXT_6", System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.IgnoreCase)
        valueEXT_6 = CUShort(fldEXT_6.GetValue(Me))
        list.Add(New KeyValuePair(Of String, UShort)("EXT_6", valueEXT_6))

        fldEXT_7 = meType.GetField("pvt_EXT_7", System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.IgnoreCase)
        valueEXT_7 = CUShort(fldEXT_7.GetValue(Me))
        list.Add(New KeyValuePair(Of String, UShort)("EXT_7", valueEXT_7))

        fldTSENSE_CORE = meType.GetField("pvt_TSENSE_CORE", System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.IgnoreCase)
        valueTSENSE_CORE = CUShort(fldTSENSE_CORE.GetValue(Me))
        list.Add(New KeyValuePair(Of String, UShort)("TSENSE_CORE", valueTSENSE_CORE))

        fldTSENSE_H1 = meType.GetField("pvt_TSENSE_H1", System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.IgnoreCase)
        valueTSENSE_H1 = CUShort(fldTSENSE_H1.GetValue(Me))
        list.Add(New KeyValuePair(Of String, UShort)("TSENSE_H1", valueTSENSE_H1))

        fldTSENSE_H2 = meType.GetField("pvt_TSENSE_H2", System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.IgnoreCase)
        valueTSENSE_H2 = CUShort(fldTSENSE_H2.GetValue(Me))
        list.Add(New KeyValuePair(Of String, UShort)("TSENSE_H2", valueTSENSE_H2))

        fldTSENSE_H3 = meType.GetField("pvt_TSENSE_H3", System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.IgnoreCase)
        valueTSENSE_H3 = CUShort(fldTSENSE_H3.GetValue(Me))
        list.Add(New KeyValuePair(Of String, UShort)("TSENSE_H3", valueTSENSE_H3))

        fldTSENSE_H4 = meType.GetField("pvt_TSENSE_H4", System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.IgnoreCase)
        valueTSENSE_H4 = CUShort(fldTSENSE_H4.GetValue(Me))
        list.Add(New KeyValuePair(Of String, UShort)("TSENSE_H4", valueTSENSE_H4))

        fldTSENSE_V1 = meType.GetField("pvt_TSENSE_V1", System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.IgnoreCase)
        valueTSENSE_V1 = CUShort(fldTSENSE_V1.GetValue(Me))
        list.Add(New KeyValuePair(Of String, UShort)("TSENSE_V1", valueTSENSE_V1))

        fldTSENSE_V2 = meType.GetField("pvt_TSENSE_V2", System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.IgnoreCase)
        valueTSENSE_V2 = CUShort(fldTSENSE_V2.GetValue(Me))
        list.Add(New KeyValuePair(Of String, UShort)("TSENSE_V2", valueTSENSE_V2))

        fldTSENSE_V3 = meType.GetField("pvt_TSENSE_V3", System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.IgnoreCase)
        valueTSENSE_V3 = CUShort(fldTSENSE_V3.GetValue(Me))
        list.Add(New KeyValuePair(Of String, UShort)("TSENSE_V3", valueTSENSE_V3))

        fldTSENSE_V4 = meType.GetField("pvt_TSENSE_V4", System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.IgnoreCase)
        valueTSENSE_V4 = CUShort(fldTSENSE_V4.GetValue(Me))
        list.Add(New KeyValuePair(Of String, UShort)("TSENSE_V4", valueTSENSE_V4))

#End Region 'Bit Data

        ' dataOut is a UInteger, but each term below is masked to one bit and shifted by at most
        ' 15. Its value therefore never exceeds &HFFFF.
        Dim dataOut As UInteger

        ' Each field is read again through its FieldInfo rather than reusing the value captured
        ' above, so the list and the word come from two separate reads. Each value is masked to
        ' bit 0 and shifted into place, and << binds tighter than Or in Visual Basic. Example:
        ' EXT_7 = 1 and TSENSE_CORE = 1 with the rest 0 give (1 << 15) Or 1 = &H8001, or 32769.
        ' The trailing 0UI << 16 adds nothing.
        dataOut = (CType(fldEXT_7.GetValue(Me), UInteger) And &H1UI) << 15 _
                Or (CType(fldEXT_6.GetValue(Me), UInteger) And &H1UI) << 14 _
                Or (CType(fldEXT_5.GetValue(Me), UInteger) And &H1UI) << 13 _
                Or (CType(fldEXT_4.GetValue(Me), UInteger) And &H1UI) << 12 _
                Or (CType(fldEXT_3.GetValue(Me), UInteger) And &H1UI) << 11 _
                Or (CType(fldEXT_2.GetValue(Me), UInteger) And &H1UI) << 10 _
                Or (CType(fldEXT_1.GetValue(Me), UInteger) And &H1UI) << 9 _
                Or (CType(fldTSENSE_H4.GetValue(Me), UInteger) And &H1UI) << 8 _
                Or (CType(fldTSENSE_H3.GetValue(Me), UInteger) And &H1UI) << 7 _
                Or (CType(fldTSENSE_H2.GetValue(Me), UInteger) And &H1UI) << 6 _
                Or (CType(fldTSENSE_H1.GetValue(Me), UInteger) And &H1UI) << 5 _
                Or (CType(fldTSENSE_V4.GetValue(Me), UInteger) And &H1UI) << 4 _
                Or (CType(fldTSENSE_V3.GetValue(Me), UInteger) And &H1UI) << 3 _
                Or (CType(fldTSENSE_V2.GetValue(Me), UInteger) And &H1UI) << 2 _
                Or (CType(fldTSENSE_V1.GetValue(Me), UInteger) And &H1UI) << 1 _
                Or (CType(fldTSENSE_CORE.GetValue(Me), UInteger) And &H1UI) << 0 _
                Or (0UI << 16) 'Unused

        ' WriteRegister is reached only after every lookup and conversion above has succeeded. The
        ' load mode and the final 255 are the same in all three methods.
        WriteRegister(addr, dataOut, pvt_REGISTER_LOAD_IMMEDIATE, 255)

        ' The list is returned only after WriteRegister returns, so an exception from the write
        ' leaves the caller without a list.
        Return list
    End Function

    ''' <summary>
    ''' Follows the same flow as Write_ADC_SEL1 for the ADC_SEL2 register. The PDREF fields fill the
    ''' upper byte: H4 to H1 in bits 15 to 12, V4 to V1 in bits 11 to 8. The PD fields fill the
    ''' lower byte: H4 to H1 in bits 7 to 4, V4 to V1 in bits 3 to 0.
    ''' </summary>
    Public Overridable Function Write_ADC_SEL2() As List(Of KeyValuePair(Of String, UShort))
        Dim list As New List(Of KeyValuePair(Of String, UShort))

        Dim addr As Byte
        Dim prop As Reflection.PropertyInfo

        'Get Register address
        prop = meType.GetProperty("REG_ADC_SEL2_ADDR", System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.IgnoreCase)
        ' The address is resolved from REG_ADC_SEL2_ADDR on every call, so the property's current
        ' value is used each time. A value above 255 raises an OverflowException here.
        addr = CByte(prop.GetValue(Me))
        list.Add(New KeyValuePair(Of String, UShort)("REGISTER", addr))

#Region "Bit data"
        Dim fldPDREF_H1 As Reflection.FieldInfo
        Dim fldPDREF_H2 As Reflection.FieldInfo
        Dim fldPDREF_H3 As Reflection.FieldInfo
        Dim fldPDREF_H4 As Reflection.FieldInfo
        Dim fldPDREF_V1 As Reflection.FieldInfo
        Dim fldPDREF_V2 As Reflection.FieldInfo
        Dim fldPDREF_V3 As Reflection.FieldInfo
        Dim fldPDREF_V4 As Reflection.FieldInfo
        Dim fldPD_H1 As Reflection.FieldInfo
        Dim fldPD_H2 As Reflection.FieldInfo
        Dim fldPD_H3 As Reflection.FieldInfo
        Dim fldPD_H4 As Reflection.FieldInfo
        Dim fldPD_V1 As Reflection.FieldInfo
        Dim fldPD_V2 As Reflection.FieldInfo
        Dim fldPD_V3 As Reflection.FieldInfo
        Dim fldPD_V4 As Reflection.FieldInfo
        Dim valuePDREF_H1 As UShort
        Dim valuePDREF_H2 As UShort
        Dim valuePDREF_H3 As UShort
        Dim valuePDREF_H4 As UShort
        Dim valuePDREF_V1 As UShort
        Dim valuePDREF_V2 As UShort
        Dim valuePDREF_V3 As UShort
        Dim valuePDREF_V4 As UShort
        Dim valuePD_H1 As UShort
        Dim valuePD_H2 As UShort
        Dim valuePD_H3 As UShort
        Dim valuePD_H4 As UShort
        Dim valuePD_V1 As UShort
        Dim valuePD_V2 As UShort
        Dim valuePD_V3 As UShort
        Dim valuePD_V4 As UShort

        'Get Field Value
        fldPDREF_H1 = meType.GetField("pvt_PDREF_H1", System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.IgnoreCase)
        ' The list follows the read order, PDREF H1 to V4 then PD H1 to V4. That is not the
        ' high-to-low bit order used when packing below. Callers should look entries up by key
        ' rather than assume a bit position from the index.
        valuePDREF_H1 = CUShort(fldPDREF_H1.GetValue(Me))
        ' As with ADC_SEL1, the full UShort value is listed even though only its lowest bit
        ' reaches the register.
        list.Add(New KeyValuePair(Of String, UShort)("PDREF_H1", valuePDREF_H1))

        fldPDREF_H2 = meType.GetField("pvt_PDREF_H2", System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.IgnoreCase)
        valuePDREF_H2 = CUShort(fldPDREF_H2.GetValue(Me))
        list.Add(New KeyValuePair(Of String, UShort)("PDREF_H2", valuePDREF_H2))

        fldPDREF_H3 = meType.GetField("pvt_PDREF_H3", System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.IgnoreCase)
        valuePDREF_H3 = CUShort(fldPDREF_H3.GetValue(Me))
        list.Add(New KeyValuePair(Of String, UShort)("PDREF_H3", valuePDREF_H3))

        fldPDREF_H4 = meType.GetField("pvt_PDREF_H4", System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.IgnoreCase)
        valuePDREF_H4 = CUShort(fldPDREF_H4.GetValue(Me))
        list.Add(New KeyValuePair(Of String, UShort)("PDREF_H4", valuePDREF_H4))

        fldPDREF_V1 = meType.GetField("pvt_PDREF_V1", System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.IgnoreCase)
        valuePDREF_V1 = CUShort(fldPDREF_V1.GetValue(Me))
        list.Add(New KeyValuePair(Of String, UShort)("PDREF_V1", valuePDREF_V1))

        fldPDREF_V2 = meType.GetField("pvt_PDREF_V2", System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.IgnoreCase)
        valuePDREF_V2 = CUShort(fldPDREF_V2.GetValue(Me))
        list.Add(New KeyValuePair(Of String, UShort)("PDREF_V2", valuePDREF_V2))

        fldPDREF_V3 = meType.GetField("pvt_PDREF_V3", System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.IgnoreCase)
        valuePDREF_V3 = CUShort(fldPDREF_V3.GetValue(Me))
        list.Add(New KeyValuePair(Of String, UShort)("PDREF_V3", valuePDREF_V3))

        fldPDREF_V4 = meType.GetField("pvt_PDREF_V4", System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.IgnoreCase)
        valuePDREF_V4 = CUShort(fldPDREF_V4.GetValue(Me))
        list.Add(New KeyValuePair(Of String, UShort)("PDREF_V4", valuePDREF_V4))

        fldPD_H1 = meType.GetField("pvt_PD_H1", System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.IgnoreCase)
        valuePD_H1 = CUShort(fldPD_H1.GetValue(Me))
        list.Add(New KeyValuePair(Of String, UShort)("PD_H1", valuePD_H1))

        fldPD_H2 = meType.GetField("pvt_PD_H2", System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.IgnoreCase)
        valuePD_H2 = CUShort(fldPD_H2.GetValue(Me))
        list.Add(New KeyValuePair(Of String, UShort)("PD_H2", valuePD_H2))

        fldPD_H3 = meType.GetField("pvt_PD_H3", System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.IgnoreCase)
        valuePD_H3 = CUShort(fldPD_H3.GetValue(Me))
        list.Add(New KeyValuePair(Of String, UShort)("PD_H3", valuePD_H3))

        fldPD_H4 = meType.GetField("pvt_PD_H4", System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.IgnoreCase)
        valuePD_H4 = CUShort(fldPD_H4.GetValue(Me))
        list.Add(New KeyValuePair(Of String, UShort)("PD_H4", valuePD_H4))

        fldPD_V1 = meType.GetField("pvt_PD_V1", System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.IgnoreCase)
        valuePD_V1 = CUShort(fldPD_V1.GetValue(Me))
        list.Add(New KeyValuePair(Of String, UShort)("PD_V1", valuePD_V1))

        fldPD_V2 = meType.GetField("pvt_PD_V2", System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.IgnoreCase)
        valuePD_V2 = CUShort(fldPD_V2.GetValue(Me))
        list.Add(New KeyValuePair(Of String, UShort)("PD_V2", valuePD_V2))

        fldPD_V3 = meType.GetField("pvt_PD_V3", System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.IgnoreCase)
        valuePD_V3 = CUShort(fldPD_V3.GetValue(Me))
        list.Add(New KeyValuePair(Of String, UShort)("PD_V3", valuePD_V3))

        fldPD_V4 = meType.GetField("pvt_PD_V4", System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.IgnoreCase)
        valuePD_V4 = CUShort(fldPD_V4.GetValue(Me))
        list.Add(New KeyValuePair(Of String, UShort)("PD_V4", valuePD_V4))

#End Region 'Bit Data

        Dim dataOut As UInteger

        ' Example: PDREF_H1 = 1 sets bit 12 and PD_V1 = 1 sets bit 0, giving &H1001, or 4097. If
        ' every field is 1, the word is &HFFFF. The trailing 0UI << 16 keeps bits 16 and above at
        ' zero.
        dataOut = (CType(fldPDREF_H4.GetValue(Me), UInteger) And &H1UI) << 15 _
                Or (CType(fldPDREF_H3.GetValue(Me), UInteger) And &H1UI) << 14 _
                Or (CType(fldPDREF_H2.GetValue(Me), UInteger) And &H1UI) << 13 _
                Or (CType(fldPDREF_H1.GetValue(Me), UInteger) And &H1UI) << 12 _
                Or (CType(fldPDREF_V4.GetValue(Me), UInteger) And &H1UI) << 11 _
                Or (CType(fldPDREF_V3.GetValue(Me), UInteger) And &H1UI) << 10 _
                Or (CType(fldPDREF_V2.GetValue(Me), UInteger) And &H1UI) << 9 _
                Or (CType(fldPDREF_V1.GetValue(Me), UInteger) And &H1UI) << 8 _
                Or (CType(fldPD_H4.GetValue(Me), UInteger) And &H1UI) << 7 _
                Or (CType(fldPD_H3.GetValue(Me), UInteger) And &H1UI) << 6 _
                Or (CType(fldPD_H2.GetValue(Me), UInteger) And &H1UI) << 5 _
                Or (CType(fldPD_H1.GetValue(Me), UInteger) And &H1UI) << 4 _
                Or (CType(fldPD_V4.GetValue(Me), UInteger) And &H1UI) << 3 _
                Or (CType(fldPD_V3.GetValue(Me), UInteger) And &H1UI) << 2 _
                Or (CType(fldPD_V2.GetValue(Me), UInteger) And &H1UI) << 1 _
                Or (CType(fldPD_V1.GetValue(Me), UInteger) And &H1UI) << 0 _
                Or (0UI << 16) 'Unused

        ' The word is written with the same load mode and final argument as ADC_SEL1, and only
        ' after all sixteen fields have been read and converted.
        WriteRegister(addr, dataOut, pvt_REGISTER_LOAD_IMMEDIATE, 255)

        ' The returned list pairs REGISTER with the address, followed by the sixteen field values
        ' as read.
        Return list
    End Function

    ''' <summary>
    ''' Handles the BIST register, which uses four bits: SRAM_SEL in bit 3, SRAM_CRC in bit 2,
    ''' SRAM_BIST in bit 1 and SRAM_INIT in bit 0. The list order (BIST, CRC, INIT, SEL) differs
    ''' from that bit order. The returned list holds five pairs, with REGISTER first.
    ''' </summary>
    Public Overridable Function Write_BIST() As List(Of KeyValuePair(Of String, UShort))
        Dim list As New List(Of KeyValuePair(Of String, UShort))

        Dim addr As Byte
        Dim prop As Reflection.PropertyInfo

        'Get Register address
        prop = meType.GetProperty("REG_BIST_ADDR", System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.IgnoreCase)
        ' The address comes from REG_BIST_ADDR in the same way as for the ADC_SEL registers. A
        ' missing property or a value above 255 throws before any field is read.
        addr = CByte(prop.GetValue(Me))
        list.Add(New KeyValuePair(Of String, UShort)("REGISTER", addr))

#Region "Bit data"
        Dim fldSRAM_BIST As Reflection.FieldInfo
        Dim fldSRAM_CRC As Reflection.FieldInfo
        Dim fldSRAM_INIT As Reflection.FieldInfo
        Dim fldSRAM_SEL As Reflection.FieldInfo
        Dim valueSRAM_BIST As UShort
        Dim valueSRAM_CRC As UShort
        Dim valueSRAM_INIT As UShort
        Dim valueSRAM_SEL As UShort

        'Get Field Value
        fldSRAM_BIST = meType.GetField("pvt_SRAM_BIST", System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.IgnoreCase)
        ' The value is range-checked against UShort here, yet only its lowest bit reaches the
        ' register.
        valueSRAM_BIST = CUShort(fldSRAM_BIST.GetValue(Me))
        list.Add(New KeyValuePair(Of String, UShort)("SRAM_BIST", valueSRAM_BIST))

        fldSRAM_CRC = meType.GetField("pvt_SRAM_CRC", System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.IgnoreCase)
        valueSRAM_CRC = CUShort(fldSRAM_CRC.GetValue(Me))
        list.Add(New KeyValuePair(Of String, UShort)("SRAM_CRC", valueSRAM_CRC))

        fldSRAM_INIT = meType.GetField("pvt_SRAM_INIT", System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.IgnoreCase)
        valueSRAM_INIT = CUShort(fldSRAM_INIT.GetValue(Me))
        list.Add(New KeyValuePair(Of String, UShort)("SRAM_INIT", valueSRAM_INIT))

        fldSRAM_SEL = meType.GetField("pvt_SRAM_SEL", System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.IgnoreCase)
        valueSRAM_SEL = CUShort(fldSRAM_SEL.GetValue(Me))
        list.Add(New KeyValuePair(Of String, UShort)("SRAM_SEL", valueSRAM_SEL))

#End Region 'Bit Data

        Dim dataOut As UInteger

        ' Bits 4 and up stay zero, so the word ranges from 0 to &HF. Example: SRAM_BIST = 1 and
        ' SRAM_INIT = 1 give (1 << 1) Or 1 = 3. A field holding 3 still contributes only its bit
        ' 0.
        dataOut = (CType(fldSRAM_SEL.GetValue(Me), UInteger) And &H1UI) << 3 _
                Or (CType(fldSRAM_CRC.GetValue(Me), UInteger) And &H1UI) << 2 _
                Or (CType(fldSRAM_BIST.GetValue(Me), UInteger) And &H1UI) << 1 _
                Or (CType(fldSRAM_INIT.GetValue(Me), UInteger) And &H1UI) << 0 _
                Or (0UI << 4) 'Unused

        ' The BIST word is written with the same load mode and final argument as the two ADC_SEL
        ' registers. The call is reached only if all four field reads have succeeded.
        WriteRegister(addr, dataOut, pvt_REGISTER_LOAD_IMMEDIATE, 255)

        ' The list records what was read for the write, not a value read back from the device.
        Return list
    End Function

End Class
