''' <summary>
''' The base of every device class. The program holds a device through this type when it only
''' needs the board opened for a sensor or register read.
''' </summary>
Public Class SensorCalibration
End Class

''' <summary>
''' TSENS_SEL values: the core sensor, then the vertical and horizontal array sensors, in the
''' order of the TSENSE bits in ADC_SEL1.
''' </summary>
Public Enum Array_Types As UShort
    CORE = 0
    V1 = 1
    V2 = 2
    V3 = 3
    V4 = 4
    H1 = 5
    H2 = 6
    H3 = 7
    H4 = 8
End Enum
