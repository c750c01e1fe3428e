' Declares the value types shared by the F5xx8 device code: device identity, polarization and LUT
' selectors, LUT entries, RF load mode, ADC clock rate, channel numbers and ADC source bit masks.
' DeviceOptions is the only type here with behaviour.
Namespace F5xx8_DLL

	Public Enum DEVICE As Byte
		F5268_2P5 = 0
		F5268_3P3 = 1
		F5288_2P5 = 2
		F5288_3P3 = 3
		F6506_2P5 = 4
		UNKNOWN = 5
	End Enum

	''' <summary>
	''' The ID fields of one part and the device type they stand for. Two options are equal when
	''' their ID fields are equal, whatever their DEVICE_TYPE.
	''' </summary>
	Public Structure DeviceOptions
		Public ID_CLASS As UInt16
		Public ID_FREQ As UInt16
		Public METAL_REV As UInt16
		Public BASE_REV As UInt16
		Public VARIANTS As UInt16
		Public DEVICE_TYPE As DEVICE

		''' <summary>
		''' Any argument that is not a boxed DeviceOptions returns False, including Nothing.
		''' </summary>
		Public Overrides Function Equals(obj As Object) As Boolean
			If Not TypeOf obj Is DeviceOptions Then Return False
			Dim other As DeviceOptions = CType(obj, DeviceOptions)
			Return ID_CLASS = other.ID_CLASS AndAlso ID_FREQ = other.ID_FREQ AndAlso METAL_REV = other.METAL_REV AndAlso
				BASE_REV = other.BASE_REV AndAlso VARIANTS = other.VARIANTS
		End Function
	End Structure

	Public Enum POLARIZATION As Byte
		V
		H
	End Enum

	Public Enum LUT_SELECT As Byte
		VERTICAL_LUT = &H0
		HORIZONTAL_LUT = &H1
		''' <summary>
		''' Every name from here on is an alias of one of the two values above, so a stored
		''' LUT_SELECT is only 0 or 1, and which alias it was set through cannot be recovered.
		''' </summary>
		FAST_BEAM_STEERING_VERTICAL_LUT = VERTICAL_LUT
		FAST_BEAM_STEERING_HORIZONTAL_LUT = HORIZONTAL_LUT
		MODE0_SET = VERTICAL_LUT
		RXV_LUT = VERTICAL_LUT
		LUT_A = HORIZONTAL_LUT
		TXVGALUT = HORIZONTAL_LUT
	End Enum

	Public Enum LUT_TRX_SELECT As Byte
		LUT_RECEIVE = &H0
		LUT_TRANSMIT = &H1
	End Enum

	Public Structure LutEntry
		Public phaseValue As Byte
		Public gainValue As Byte
	End Structure

	Public Enum RF_LOAD As Byte
		REGISTER_BUFFERED = &H0
		REGISTER_IMMEDIATE = &H1
	End Enum

	Public Enum ADC_FREQ As UShort
		FREQ_80MHZ = 0
		FREQ_40MHZ = 1
		FREQ_20MHZ = 2
		OFF = 3
	End Enum

	''' <summary>
	''' Each value equals its channel number, 1 through 32; there is no member for 0, so a default
	''' CHANNEL matches no name.
	''' </summary>
	Public Enum CHANNEL As Integer
		CHAN1 = &H1
		CHAN2 = &H2
		CHAN3 = &H3
		CHAN4 = &H4
		CHAN5 = &H5
		CHAN6 = &H6
		CHAN7 = &H7
		CHAN8 = &H8
		CHAN9 = &H9
		CHAN10 = &HA
		CHAN11 = &HB
		CHAN12 = &HC
		CHAN13 = &HD
		CHAN14 = &HE
		CHAN15 = &HF
		CHAN16 = &H10
		CHAN17 = &H11
		CHAN18 = &H12
		CHAN19 = &H13
		CHAN20 = &H14
		CHAN21 = &H15
		CHAN22 = &H16
		CHAN23 = &H17
		CHAN24 = &H18
		CHAN25 = &H19
		CHAN26 = &H1A
		CHAN27 = &H1B
		CHAN28 = &H1C
		CHAN29 = &H1D
		CHAN30 = &H1E
		CHAN31 = &H1F
		CHAN32 = &H20
	End Enum

	''' <summary>
	''' Each member is a single bit, so sources are combined with Or into one 16-bit mask; for
	''' example TSENSE_CORE Or EXT1 gives &amp;H201.
	''' </summary>
	Public Enum ADC_SELECT1 As UShort
		TSENSE_CORE = &H1
		TSENSE_V1 = &H2
		TSENSE_V2 = &H4
		TSENSE_V3 = &H8
		TSENSE_V4 = &H10
		TSENSE_H1 = &H20
		TSENSE_H2 = &H40
		TSENSE_H3 = &H80
		TSENSE_H4 = &H100
		EXT1 = &H200
		EXT2 = &H400
		EXT3 = &H800
		EXT4 = &H1000
		EXT5 = &H2000
		EXT6 = &H4000
		EXT7 = &H8000US
	End Enum

	''' <summary>
	''' Each PDREF bit is its PD bit shifted left by 8, so PD_V1 is &amp;H1 and PDREF_V1 is
	''' &amp;H100.
	''' </summary>
	Public Enum ADC_SELECT2 As UShort
		PD_V1 = &H1
		PD_V2 = &H2
		PD_V3 = &H4
		PD_V4 = &H8
		PD_H1 = &H10
		PD_H2 = &H20
		PD_H3 = &H40
		PD_H4 = &H80
		PDREF_V1 = &H100
		PDREF_V2 = &H200
		PDREF_V3 = &H400
		PDREF_V4 = &H800
		PDREF_H1 = &H1000
		PDREF_H2 = &H2000
		PDREF_H3 = &H4000
		PDREF_H4 = &H8000US
	End Enum

End Namespace
