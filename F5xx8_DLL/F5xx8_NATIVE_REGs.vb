Partial Public Class F5xx8
    Inherits SensorCalibration
End Class
