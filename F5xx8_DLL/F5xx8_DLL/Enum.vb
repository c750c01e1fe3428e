' Three byte-backed enumerations name the codes for SPI access mode, global or subarray
' addressing, and whether the LUT index advances on clock.
Namespace F5xx8_DLL
    ''' <summary>
    ''' Values are grouped by target rather than by number, so LUT codes are 2, 6 and 7, and
    ''' register writes are 1 and 3.
    ''' </summary>
    Public Enum SPI_MODE As Byte
        LOCAL_REG_READ = &H0
        LOCAL_REG_WRITE = &H1

        GLOBAL_LUT_WRITE = &H2
        LOCAL_LUT_WRITE = &H6
        LOCAL_LUT_READ = &H7

        GLOBAL_REG_WRITE = &H3

        GLOBAL_FAST_BEAM_WRITE = &H4
        LOCAL_FAST_BEAM_WRITE = &H5
    End Enum

    Public Enum SUBARRAY_MODE As Byte
        GLOBAL_MODE = 0
        SUBARRAY = 1
    End Enum

    Public Enum TOGGLE_MODE As Byte
        NO_LUT_INCREMENT = 0
        CLK_LUT_INCREMENT = 1
    End Enum

End Namespace
