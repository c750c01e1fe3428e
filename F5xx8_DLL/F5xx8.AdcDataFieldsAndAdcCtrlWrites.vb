' Extends the F5xx8 partial class with read-only properties that expose the per-channel ADC result
' fields for channels numbered 17 through 32, and with two methods that pack cached control fields
' into one register word each and write it out. Each getter refreshes its backing pvt_ field
' through Read_DATA_ADC only while IoInterface is open, raises NotifyPropertyRead, and then
' returns the cached value, so with the interface closed it returns whatever was stored last. The
' write methods find the register address and each field by name through reflection on meType.
' They record each field's raw value in a name/value list headed by "REGISTER", then mask and
' shift the same fields into one word for WriteRegister. Fields must be set before calling a
' Write_ method, because the packing reads them at call time.
Option Strict Off
Option Explicit On

Imports System.Reflection

Partial Public Class F5xx8
    Implements System.ComponentModel.INotifyPropertyChanged


    ''' <summary>
    ''' Refreshes channel 17 from the device before returning, but only while IoInterface is open;
    ''' otherwise it returns whatever pvt_ADC_VALUE_17 holds at that moment.
    ''' </summary>
    Public Overridable ReadOnly Property ADC_VALUE_17 As UShort
        Get
            ' Guarding on IsOpen lets the property be read while disconnected, because the getter
            ' then skips Read_DATA_ADC and falls through to the cached field.
            If IoInterface.IsOpen Then
                Me.Read_DATA_ADC(17)
            End If
            ' NotifyPropertyRead runs whether or not a device read happened, so listeners are told
            ' about every access, including cached returns while the interface is closed.
            NotifyPropertyRead("ADC_VALUE_17")
            Return pvt_ADC_VALUE_17
        End Get
    End Property

    ''' <summary>
    ''' The RSV, DONE and VALUE properties of one channel each call Read_DATA_ADC with the same
    ''' channel number, so reading all three fields of channel 18 makes three separate
    ''' Read_DATA_ADC(18) calls.
    ''' </summary>
    Public Overridable ReadOnly Property RSV_DATA_ADC_18 As UShort
        Get
            If IoInterface.IsOpen Then
                Me.Read_DATA_ADC(18)
            End If
            NotifyPropertyRead("RSV_DATA_ADC_18")
            Return pvt_RSV_DATA_ADC_18
        End Get
    End Property

    ''' <summary>
    ''' The value returned is the one pvt_ADC_DONE_18 holds after Read_DATA_ADC(18) returns, so it
    ''' is only as current as that read.
    ''' </summary>
    Public Overridable ReadOnly Property ADC_DONE_18 As UShort
        Get
            If IoInterface.IsOpen Then
                Me.Read_DATA_ADC(18)
            End If
            NotifyPropertyRead("ADC_DONE_18")
            Return pvt_ADC_DONE_18
        End Get
    End Property

    Public Overridable ReadOnly Property ADC_VALUE_18 As UShort
        Get
            If IoInterface.IsOpen Then
                Me.Read_DATA_ADC(18)
            End If
            NotifyPropertyRead("ADC_VALUE_18")
            Return pvt_ADC_VALUE_18
        End Get
    End Property

    Public Overridable ReadOnly Property RSV_DATA_ADC_19 As UShort
        Get
            If IoInterface.IsOpen Then
                Me.Read_DATA_ADC(19)
            End If
            NotifyPropertyRead("RSV_DATA_ADC_19")
            Return pvt_RSV_DATA_ADC_19
        End Get
    End Property

    Public Overridable ReadOnly Property ADC_DONE_19 As UShort
        Get
            If IoInterface.IsOpen Then
                Me.Read_DATA_ADC(19)
            End If
            NotifyPropertyRead("ADC_DONE_19")
            Return pvt_ADC_DONE_19
        End Get
    End Property

    Public Overridable ReadOnly Property ADC_VALUE_19 As UShort
        Get
            If IoInterface.IsOpen Then
                Me.Read_DATA_ADC(19)
            End If
            NotifyPropertyRead("ADC_VALUE_19")
            Return pvt_ADC_VALUE_19
        End Get
    End Property

    Public Overridable ReadOnly Property RSV_DATA_ADC_20 As UShort
        Get
            If IoInterface.IsOpen Then
                Me.Read_DATA_ADC(20)
            End If
            NotifyPropertyRead("RSV_DATA_ADC_20")
            Return pvt_RSV_DATA_ADC_20
        End Get
    End Property

    Public Overridable ReadOnly Property ADC_DONE_20 As UShort
        Get
            If IoInterface.IsOpen Then
                ' If Read_DATA_ADC(20) throws, the exception leaves the getter before
                ' NotifyPropertyRead, so a failed read raises no read notification and returns no
                ' value.
                Me.Read_DATA_ADC(20)
            End If
            NotifyPropertyRead("ADC_DONE_20")
            Return pvt_ADC_DONE_20
        End Get
    End Property

    Public Overridable ReadOnly Property ADC_VALUE_20 As UShort
        Get
            If IoInterface.IsOpen Then
                Me.Read_DATA_ADC(20)
            End If
            NotifyPropertyRead("ADC_VALUE_20")
            Return pvt_ADC_VALUE_20
        End Get
    End Property

    Public Overridable ReadOnly Property RSV_DATA_ADC_21 As UShort
        Get
            If IoInterface.IsOpen Then
                Me.Read_DATA_ADC(21)
            End If
            NotifyPropertyRead("RSV_DATA_ADC_21")
            Return pvt_RSV_DATA_ADC_21
        End Get
    End Property

    Public Overridable ReadOnly Property ADC_DONE_21 As UShort
        Get
            If IoInterface.IsOpen Then
                Me.Read_DATA_ADC(21)
            End If
            NotifyPropertyRead("ADC_DONE_21")
            Return pvt_ADC_DONE_21
        End Get
    End Property

    Public Overridable ReadOnly Property ADC_VALUE_21 As UShort
        Get
            If IoInterface.IsOpen Then
                Me.Read_DATA_ADC(21)
            End If
            NotifyPropertyRead("ADC_VALUE_21")
            Return pvt_ADC_VALUE_21
        End Get
    End Property

    Public Overridable ReadOnly Property RSV_DATA_ADC_22 As UShort
        Get
            If IoInterface.IsOpen Then
                Me.Read_DATA_ADC(22)
            End If
            NotifyPropertyRead("RSV_DATA_ADC_22")
            Return pvt_RSV_DATA_ADC_22
        End Get
    End Property

    Public Overridable ReadOnly Property ADC_DONE_22 As UShort
        Get
            If IoInterface.IsOpen Then
                Me.Read_DATA_ADC(22)
            End If
            NotifyPropertyRead("ADC_DONE_22")
            Return pvt_ADC_DONE_22
        End Get
    End Property

    Public Overridable ReadOnly Property ADC_VALUE_22 As UShort
        Get
            If IoInterface.IsOpen Then
                Me.Read_DATA_ADC(22)
            End If
            NotifyPropertyRead("ADC_VALUE_22")
            Return pvt_ADC_VALUE_22
        End Get
    End Property

    Public Overridable ReadOnly Property RSV_DATA_ADC_23 As UShort
        Get
            If IoInterface.IsOpen Then
                Me.Read_DATA_ADC(23)
            End If
            NotifyPropertyRead("RSV_DATA_ADC_23")
            Return pvt_RSV_DATA_ADC_23
        End Get
    End Property

    Public Overridable ReadOnly Property ADC_DONE_23 As UShort
        Get
            If IoInterface.IsOpen Then
                Me.Read_DATA_ADC(23)
            End If
            NotifyPropertyRead("ADC_DONE_23")
            Return pvt_ADC_DONE_23
        End Get
    End Property

    Public Overridable ReadOnly Property ADC_VALUE_23 As UShort
        Get
            If IoInterface.IsOpen Then
                Me.Read_DATA_ADC(23)
            End If
            NotifyPropertyRead("ADC_VALUE_23")
            Return pvt_ADC_VALUE_23
        End Get
    End Property

    Public Overridable ReadOnly Property RSV_DATA_ADC_24 As UShort
        Get
            If IoInterface.IsOpen Then
                Me.Read_DATA_ADC(24)
            End If
            NotifyPropertyRead("RSV_DATA_ADC_24")
            Return pvt_RSV_DATA_ADC_24
        End Get
    End Property

    Public Overridable ReadOnly Property ADC_DONE_24 As UShort
        Get
            If IoInterface.IsOpen Then
                Me.Read_DATA_ADC(24)
            End If
            NotifyPropertyRead("ADC_DONE_24")
            Return pvt_ADC_DONE_24
        End Get
    End Property

    Public Overridable ReadOnly Property ADC_VALUE_24 As UShort
        Get
            If IoInterface.IsOpen Then
                Me.Read_DATA_ADC(24)
            End If
            NotifyPropertyRead("ADC_VALUE_24")
            Return pvt_ADC_VALUE_24
        End Get
    End Property

    Public Overridable ReadOnly Property RSV_DATA_ADC_25 As UShort
        Get
            If IoInterface.IsOpen Then
                Me.Read_DATA_ADC(25)
            End If
            NotifyPropertyRead("RSV_DATA_ADC_25")
            Return pvt_RSV_DATA_ADC_25
        End Get
    End Property

    Public Overridable ReadOnly Property ADC_DONE_25 As UShort
        Get
            If IoInterface.IsOpen Then
                Me.Read_DATA_ADC(25)
            End If
            NotifyPropertyRead("ADC_DONE_25")
            Return pvt_ADC_DONE_25
        End Get
    End Property

    Public Overridable ReadOnly Property ADC_VALUE_25 As UShort
        Get
            If IoInterface.IsOpen Then
                Me.Read_DATA_ADC(25)
            End If
            NotifyPropertyRead("ADC_VALUE_25")
            Return pvt_ADC_VALUE_25
        End Get
    End Property

    Public Overridable ReadOnly Property RSV_DATA_ADC_26 As UShort
        Get
            If IoInterface.IsOpen Then
                Me.Read_DATA_ADC(26)
            End If
            NotifyPropertyRead("RSV_DATA_ADC_26")
            Return pvt_RSV_DATA_ADC_26
        End Get
    End Property

    Public Overridable ReadOnly Property ADC_DONE_26 As UShort
        Get
            If IoInterface.IsOpen Then
                Me.Read_DATA_ADC(26)
            End If
            NotifyPropertyRead("ADC_DONE_26")
            Return pvt_ADC_DONE_26
        End Get
    End Property

    Public Overridable ReadOnly Property ADC_VALUE_26 As UShort
        Get
            If IoInterface.IsOpen Then
                Me.Read_DATA_ADC(26)
            End If
            NotifyPropertyRead("ADC_VALUE_26")
            Return pvt_ADC_VALUE_26
        End Get
    End Property

    Public Overridable ReadOnly Property RSV_DATA_ADC_27 As UShort
        Get
            If IoInterface.IsOpen Then
                Me.Read_DATA_ADC(27)
            End If
            NotifyPropertyRead("RSV_DATA_ADC_27")
            Return pvt_RSV_DATA_ADC_27
        End Get
    End Property

    Public Overridable ReadOnly Property ADC_DONE_27 As UShort
        Get
            If IoInterface.IsOpen Then
                Me.Read_DATA_ADC(27)
            End If
            NotifyPropertyRead("ADC_DONE_27")
            Return pvt_ADC_DONE_27
        End Get
    End Property

    Public Overridable ReadOnly Property ADC_VALUE_27 As UShort
        Get
            If IoInterface.IsOpen Then
                Me.Read_DATA_ADC(27)
            End If
            NotifyPropertyRead("ADC_VALUE_27")
            Return pvt_ADC_VALUE_27
        End Get
    End Property

    Public Overridable ReadOnly Property RSV_DATA_ADC_28 As UShort
        Get
            If IoInterface.IsOpen Then
                Me.Read_DATA_ADC(28)
            End If
            NotifyPropertyRead("RSV_DATA_ADC_28")
            Return pvt_RSV_DATA_ADC_28
        End Get
    End Property

    Public Overridable ReadOnly Property ADC_DONE_28 As UShort
        Get
            If IoInterface.IsOpen Then
                Me.Read_DATA_ADC(28)
            End If
            NotifyPropertyRead("ADC_DONE_28")
            Return pvt_ADC_DONE_28
        End Get
    End Property

    Public Overridable ReadOnly Property ADC_VALUE_28 As UShort
        Get
            If IoInterface.IsOpen Then
                Me.Read_DATA_ADC(28)
            End If
            NotifyPropertyRead("ADC_VALUE_28")
            Return pvt_ADC_VALUE_28
        End Get
    End Property

    Public Overridable ReadOnly Property RSV_DATA_ADC_29 As UShort
        Get
            If IoInterface.IsOpen Then
                Me.Read_DATA_ADC(29)
            End If
            NotifyPropertyRead("RSV_DATA_ADC_29")
            Return pvt_RSV_DATA_ADC_29
        End Get
    End Property

    Public Overridable ReadOnly Property ADC_DONE_29 As UShort
        Get
            If IoInterface.IsOpen Then
                Me.Read_DATA_ADC(29)
            End If
            NotifyPropertyRead("ADC_DONE_29")
            Return pvt_ADC_DONE_29
        End Get
    End Property

    Public Overridable ReadOnly Property ADC_VALUE_29 As UShort
        Get
            If IoInterface.IsOpen Then
                Me.Read_DATA_ADC(29)
            End If
            NotifyPropertyRead("ADC_VALUE_29")
            Return pvt_ADC_VALUE_29
        End Get
    End Property

    Public Overridable ReadOnly Property RSV_DATA_ADC_30 As UShort
        Get
            If IoInterface.IsOpen Then
                Me.Read_DATA_ADC(30)
            End If
            NotifyPropertyRead("RSV_DATA_ADC_30")
            Return pvt_RSV_DATA_ADC_30
        End Get
    End Property

    Public Overridable ReadOnly Property ADC_DONE_30 As UShort
        Get
            If IoInterface.IsOpen Then
                Me.Read_DATA_ADC(30)
            End If
            NotifyPropertyRead("ADC_DONE_30")
            Return pvt_ADC_DONE_30
        End Get
    End Property

    Public Overridable ReadOnly Property ADC_VALUE_30 As UShort
        Get
            If IoInterface.IsOpen Then
                Me.Read_DATA_ADC(30)
            End If
            NotifyPropertyRead("ADC_VALUE_30")
            Return pvt_ADC_VALUE_30
        End Get
    End Property

    Public Overridable ReadOnly Property RSV_DATA_ADC_31 As UShort
        Get
            If IoInterface.IsOpen Then
                Me.Read_DATA_ADC(31)
            End If
            NotifyPropertyRead("RSV_DATA_ADC_31")
            Return pvt_RSV_DATA_ADC_31
        End Get
    End Property

    Public Overridable ReadOnly Property ADC_DONE_31 As UShort
        Get
            If IoInterface.IsOpen Then
                Me.Read_DATA_ADC(31)
            End If
            NotifyPropertyRead("ADC_DONE_31")
            Return pvt_ADC_DONE_31
        End Get
    End Property

    Public Overridable ReadOnly Property ADC_VALUE_31 As UShort
        Get
            If IoInterface.IsOpen Then
                Me.Read_DATA_ADC(31)
            End If
            NotifyPropertyRead("ADC_VALUE_31")
            Return pvt_ADC_VALUE_31
        End Get
    End Property

    Public Overridable ReadOnly Property RSV_DATA_ADC_32 As UShort
        Get
            If IoInterface.IsOpen Then
                Me.Read_DATA_ADC(32)
            End If
            NotifyPropertyRead("RSV_DATA_ADC_32")
            Return pvt_RSV_DATA_ADC_32
        End Get
    End Property

    Public Overridable ReadOnly Property ADC_DONE_32 As UShort
        Get
            If IoInterface.IsOpen Then
                Me.Read_DATA_ADC(32)
            End If
            NotifyPropertyRead("ADC_DONE_32")
            Return pvt_ADC_DONE_32
        End Get
    End Property

    ''' <summary>
    ''' 32 is the highest channel number these properties pass to Read_DATA_ADC.
    ''' </summary>
    Public Overridable ReadOnly Property ADC_VALUE_32 As UShort
        Get
            If IoInterface.IsOpen Then
                Me.Read_DATA_ADC(32)
            End If
            NotifyPropertyRead("ADC_VALUE_32")
            Return pvt_ADC_VALUE_32
        End Get
    End Property

    ''' <summary>
    ''' Builds the ADC_CLK_CTRL word from five cached fields and writes it. The returned list holds
    ''' the address under "REGISTER" followed by each field's unmasked value in the order added,
    ''' which is alphabetical by field name, not by bit position.
    ''' </summary>
    Public Overridable Function Write_ADC_CLK_CTRL() As List(Of Generic.KeyValuePair(Of String, UShort))
        Dim rtList As New List(Of Generic.KeyValuePair(Of String, UShort))

        ' The address property is found by name with IgnoreCase. If no property named
        ' REG_ADC_CLK_CTRL_ADDR exists, GetProperty returns Nothing and the chained GetValue
        ' throws NullReferenceException before anything is written.
        Dim REG_ADC_CLK_CTRL_ADDR As Byte = meType.GetProperty("REG_ADC_CLK_CTRL_ADDR", BindingFlags.Public + BindingFlags.NonPublic + BindingFlags.Instance + BindingFlags.IgnoreCase).GetValue(Me)
        rtList.Add(New Generic.KeyValuePair(Of String, UShort)("REGISTER", REG_ADC_CLK_CTRL_ADDR))

        ' GetField returns Nothing for a name that no longer matches a field, and the failure then
        ' shows up as a NullReferenceException at GetValue on the next line, so renaming a pvt_
        ' field breaks this method at run time, not at compile time.
        Dim field_pvt_ADC_AVG As FieldInfo = meType.GetField("pvt_ADC_AVG", BindingFlags.Public + BindingFlags.NonPublic + BindingFlags.Instance + BindingFlags.IgnoreCase)
        ' With Option Strict Off, the Object from GetValue converts implicitly to UShort here; a
        ' value outside the UShort range raises an OverflowException at this assignment.
        Dim pvt_ADC_AVG As UShort = field_pvt_ADC_AVG.GetValue(Me)
        ' The list keeps the value before masking. For example, ADC_AVG set to 9 appears as 9 here
        ' but contributes only 9 And 7 = 1 to the register word.
        rtList.Add(New Generic.KeyValuePair(Of String, UShort)("ADC_AVG", pvt_ADC_AVG))

        Dim field_pvt_ADC_CLK_HIGH As FieldInfo = meType.GetField("pvt_ADC_CLK_HIGH", BindingFlags.Public + BindingFlags.NonPublic + BindingFlags.Instance + BindingFlags.IgnoreCase)
        Dim pvt_ADC_CLK_HIGH As UShort = field_pvt_ADC_CLK_HIGH.GetValue(Me)
        rtList.Add(New Generic.KeyValuePair(Of String, UShort)("ADC_CLK_HIGH", pvt_ADC_CLK_HIGH))

        Dim field_pvt_ADC_CLK_LOW As FieldInfo = meType.GetField("pvt_ADC_CLK_LOW", BindingFlags.Public + BindingFlags.NonPublic + BindingFlags.Instance + BindingFlags.IgnoreCase)
        Dim pvt_ADC_CLK_LOW As UShort = field_pvt_ADC_CLK_LOW.GetValue(Me)
        rtList.Add(New Generic.KeyValuePair(Of String, UShort)("ADC_CLK_LOW", pvt_ADC_CLK_LOW))

        Dim field_pvt_BASE_CLK_CTRL As FieldInfo = meType.GetField("pvt_BASE_CLK_CTRL", BindingFlags.Public + BindingFlags.NonPublic + BindingFlags.Instance + BindingFlags.IgnoreCase)
        Dim pvt_BASE_CLK_CTRL As UShort = field_pvt_BASE_CLK_CTRL.GetValue(Me)
        rtList.Add(New Generic.KeyValuePair(Of String, UShort)("BASE_CLK_CTRL", pvt_BASE_CLK_CTRL))

        Dim field_pvt_RSV_ADC_CLK_CTRL As FieldInfo = meType.GetField("pvt_RSV_ADC_CLK_CTRL", BindingFlags.Public + BindingFlags.NonPublic + BindingFlags.Instance + BindingFlags.IgnoreCase)
        Dim pvt_RSV_ADC_CLK_CTRL As UShort = field_pvt_RSV_ADC_CLK_CTRL.GetValue(Me)
        rtList.Add(New Generic.KeyValuePair(Of String, UShort)("RSV_ADC_CLK_CTRL", pvt_RSV_ADC_CLK_CTRL))

        ' Bit layout: bit 15 RSV_ADC_CLK_CTRL, bits 14-12 ADC_AVG, bits 11-8 BASE_CLK_CTRL, bits
        ' 7-4 ADC_CLK_HIGH, bits 3-0 ADC_CLK_LOW. Each field is masked to its width before
        ' shifting, so the fields cannot overlap and the additions act as bitwise OR. Example:
        ' AVG=3, BASE=2, HIGH=5, LOW=1, RSV=0 gives 0x3000+0x200+0x50+0x1 = 0x3251. Each field is
        ' read again through reflection here, separately from the read that filled the list.
        Dim RegValue As UInt32 = ((CUInt(field_pvt_RSV_ADC_CLK_CTRL.GetValue(Me)) And &H1) << 15) _
            + ((CUInt(field_pvt_ADC_AVG.GetValue(Me)) And &H7) << 12) _
            + ((CUInt(field_pvt_BASE_CLK_CTRL.GetValue(Me)) And &HF) << 8) _
            + ((CUInt(field_pvt_ADC_CLK_HIGH.GetValue(Me)) And &HF) << 4) _
            + ((CUInt(field_pvt_ADC_CLK_LOW.GetValue(Me)) And &HF) << 0) _
            + 0
        ' The register is not read first, so the write takes every bit of the word, including the
        ' reserved bit 15, from the cached fields.
        WriteRegister(REG_ADC_CLK_CTRL_ADDR, RegValue, pvt_REGISTER_LOAD_IMMEDIATE, 255)
        ' The list comes back only after WriteRegister returns, so a throwing write returns no
        ' list.
        Return rtList
    End Function

    ''' <summary>
    ''' Builds the ADC_CTRL word from eleven cached fields and writes it. As with the clock
    ''' register, the returned list starts with the address under "REGISTER" and then holds raw
    ''' field values in alphabetical order.
    ''' </summary>
    Public Overridable Function Write_ADC_CTRL() As List(Of Generic.KeyValuePair(Of String, UShort))
        Dim rtList As New List(Of Generic.KeyValuePair(Of String, UShort))

        ' As in Write_ADC_CLK_CTRL, a missing REG_ADC_CTRL_ADDR property makes GetProperty return
        ' Nothing, so the method throws before building the word.
        Dim REG_ADC_CTRL_ADDR As Byte = meType.GetProperty("REG_ADC_CTRL_ADDR", BindingFlags.Public + BindingFlags.NonPublic + BindingFlags.Instance + BindingFlags.IgnoreCase).GetValue(Me)
        rtList.Add(New Generic.KeyValuePair(Of String, UShort)("REGISTER", REG_ADC_CTRL_ADDR))

        Dim field_pvt_ADC_I_X2 As FieldInfo = meType.GetField("pvt_ADC_I_X2", BindingFlags.Public + BindingFlags.NonPublic + BindingFlags.Instance + BindingFlags.IgnoreCase)
        ' Single-bit fields such as ADC_I_X2 are recorded as stored; a stored 2 shows as 2 in the
        ' list but packs as 2 And 1 = 0.
        Dim pvt_ADC_I_X2 As UShort = field_pvt_ADC_I_X2.GetValue(Me)
        rtList.Add(New Generic.KeyValuePair(Of String, UShort)("ADC_I_X2", pvt_ADC_I_X2))

        Dim field_pvt_ADC_START As FieldInfo = meType.GetField("pvt_ADC_START", BindingFlags.Public + BindingFlags.NonPublic + BindingFlags.Instance + BindingFlags.IgnoreCase)
        ' ADC_START occupies bit 0 and is written together with every other ADC_CTRL field.
        ' Setting it through this method therefore also rewrites the oscillator, output-select and
        ' test fields from their cached values.
        Dim pvt_ADC_START As UShort = field_pvt_ADC_START.GetValue(Me)
        rtList.Add(New Generic.KeyValuePair(Of String, UShort)("ADC_START", pvt_ADC_START))

        Dim field_pvt_AOUT_EN As FieldInfo = meType.GetField("pvt_AOUT_EN", BindingFlags.Public + BindingFlags.NonPublic + BindingFlags.Instance + BindingFlags.IgnoreCase)
        Dim pvt_AOUT_EN As UShort = field_pvt_AOUT_EN.GetValue(Me)
        rtList.Add(New Generic.KeyValuePair(Of String, UShort)("AOUT_EN", pvt_AOUT_EN))

        Dim field_pvt_AOUT_SEL As FieldInfo = meType.GetField("pvt_AOUT_SEL", BindingFlags.Public + BindingFlags.NonPublic + BindingFlags.Instance + BindingFlags.IgnoreCase)
        Dim pvt_AOUT_SEL As UShort = field_pvt_AOUT_SEL.GetValue(Me)
        rtList.Add(New Generic.KeyValuePair(Of String, UShort)("AOUT_SEL", pvt_AOUT_SEL))

        Dim field_pvt_CHOPPER_EN As FieldInfo = meType.GetField("pvt_CHOPPER_EN", BindingFlags.Public + BindingFlags.NonPublic + BindingFlags.Instance + BindingFlags.IgnoreCase)
        Dim pvt_CHOPPER_EN As UShort = field_pvt_CHOPPER_EN.GetValue(Me)
        rtList.Add(New Generic.KeyValuePair(Of String, UShort)("CHOPPER_EN", pvt_CHOPPER_EN))

        Dim field_pvt_IDC_TEST As FieldInfo = meType.GetField("pvt_IDC_TEST", BindingFlags.Public + BindingFlags.NonPublic + BindingFlags.Instance + BindingFlags.IgnoreCase)
        Dim pvt_IDC_TEST As UShort = field_pvt_IDC_TEST.GetValue(Me)
        rtList.Add(New Generic.KeyValuePair(Of String, UShort)("IDC_TEST", pvt_IDC_TEST))

        Dim field_pvt_LSB_SEL As FieldInfo = meType.GetField("pvt_LSB_SEL", BindingFlags.Public + BindingFlags.NonPublic + BindingFlags.Instance + BindingFlags.IgnoreCase)
        Dim pvt_LSB_SEL As UShort = field_pvt_LSB_SEL.GetValue(Me)
        rtList.Add(New Generic.KeyValuePair(Of String, UShort)("LSB_SEL", pvt_LSB_SEL))

        Dim field_pvt_OSC_EN As FieldInfo = meType.GetField("pvt_OSC_EN", BindingFlags.Public + BindingFlags.NonPublic + BindingFlags.Instance + BindingFlags.IgnoreCase)
        Dim pvt_OSC_EN As UShort = field_pvt_OSC_EN.GetValue(Me)
        rtList.Add(New Generic.KeyValuePair(Of String, UShort)("OSC_EN", pvt_OSC_EN))

        Dim field_pvt_OSC_FREQ As FieldInfo = meType.GetField("pvt_OSC_FREQ", BindingFlags.Public + BindingFlags.NonPublic + BindingFlags.Instance + BindingFlags.IgnoreCase)
        Dim pvt_OSC_FREQ As UShort = field_pvt_OSC_FREQ.GetValue(Me)
        rtList.Add(New Generic.KeyValuePair(Of String, UShort)("OSC_FREQ", pvt_OSC_FREQ))

        Dim field_pvt_PD_DIFF_MODE As FieldInfo = meType.GetField("pvt_PD_DIFF_MODE", BindingFlags.Public + BindingFlags.NonPublic + BindingFlags.Instance + BindingFlags.IgnoreCase)
        Dim pvt_PD_DIFF_MODE As UShort = field_pvt_PD_DIFF_MODE.GetValue(Me)
        rtList.Add(New Generic.KeyValuePair(Of String, UShort)("PD_DIFF_MODE", pvt_PD_DIFF_MODE))

        Dim field_pvt_RSV_ADC_CTRL As FieldInfo = meType.GetField("pvt_RSV_ADC_CTRL", BindingFlags.Public + BindingFlags.NonPublic + BindingFlags.Instance + BindingFlags.IgnoreCase)
        Dim pvt_RSV_ADC_CTRL As UShort = field_pvt_RSV_ADC_CTRL.GetValue(Me)
        rtList.Add(New Generic.KeyValuePair(Of String, UShort)("RSV_ADC_CTRL", pvt_RSV_ADC_CTRL))

        ' Bit layout: bits 15-14 RSV_ADC_CTRL, bits 13-11 IDC_TEST, bit 10 PD_DIFF_MODE, bits 9-8
        ' OSC_FREQ, bit 7 OSC_EN, bits 6-5 AOUT_SEL, bit 4 AOUT_EN, bit 3 LSB_SEL, bit 2
        ' CHOPPER_EN, bit 1 ADC_I_X2, bit 0 ADC_START. Example: IDC_TEST=5, OSC_FREQ=2, OSC_EN=1,
        ' ADC_START=1, others 0 gives 0x2800+0x200+0x80+0x1 = 0x2A81. The highest shift is 14 with
        ' a 2-bit mask, so the result never exceeds 0xFFFF even though RegValue is a UInt32.
        Dim RegValue As UInt32 = ((CUInt(field_pvt_RSV_ADC_CTRL.GetValue(Me)) And &H3) << 14) _
            + ((CUInt(field_pvt_IDC_TEST.GetValue(Me)) And &H7) << 11) _
            + ((CUInt(field_pvt_PD_DIFF_MODE.GetValue(Me)) And &H1) << 10) _
            + ((CUInt(field_pvt_OSC_FREQ.GetValue(Me)) And &H3) << 8) _
            + ((CUInt(field_pvt_OSC_EN.GetValue(Me)) And &H1) << 7) _
            + ((CUInt(field_pvt_AOUT_SEL.GetValue(Me)) And &H3) << 5) _
            + ((CUInt(field_pvt_AOUT_EN.GetValue(Me)) And &H1) << 4) _
            + ((CUInt(field_pvt_LSB_SEL.GetValue(Me)) And &H1) << 3) _
            + ((CUInt(field_pvt_CHOPPER_EN.GetValue(Me)) And &H1) << 2) _
            + ((CUInt(field_pvt_ADC_I_X2.GetValue(Me)) And &H1) << 1) _
            + ((CUInt(field_pvt_ADC_START.GetValue(Me)) And &H1) << 0) _
            + 0
        ' The same WriteRegister arguments as the clock register are used, so both registers are
        ' written the same way, differing only in address and packed value.
        WriteRegister(REG_ADC_CTRL_ADDR, RegValue, pvt_REGISTER_LOAD_IMMEDIATE, 255)
        Return rtList
    End Function

End Class
