' Forwards progress-bar and taskbar ticks to their update routines and defines two byte-sized
' selection enums that share the V1 to H4 values.
Option Explicit On
Option Strict Off
Imports System.ComponentModel.TypeConverter

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub TickProgressBar()
        updateProgressBar()
    End Sub

    Private Sub TickTaskBar()
        updateTaskBar()
    End Sub

    ''' <summary>
    ''' Values 0 to 7 match PdetSelectEnum; only this enum adds CORE at 8, and both use 255 for
    ''' NONE.
    ''' </summary>
    Public Enum TempSelectEnum As Byte
        V1 = 0
        V2 = 1
        V3 = 2
        V4 = 3
        H1 = 4
        H2 = 5
        H3 = 6
        H4 = 7
        CORE = 8
        NONE = 255
    End Enum

    Public Enum PdetSelectEnum As Byte
        V1 = 0
        V2 = 1
        V3 = 2
        V4 = 3
        H1 = 4
        H2 = 5
        H3 = 6
        H4 = 7
        NONE = 255
    End Enum

End Class
