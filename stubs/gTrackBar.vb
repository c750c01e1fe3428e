' Stand-in for a third-party colour track-bar control (gTrackBar with its ColorPack and ColorLinearGradient), which cannot be had; built on Windows Forms' own TrackBar.
Public Class gTrackBar
    Inherits System.Windows.Forms.TrackBar

    Public Enum eShape
        Rectangle
    End Enum

    Public Enum eTickType
        Down_Left
    End Enum

    Public Enum eValueDivisor
        e1
    End Enum

    Public Property MinValue As Integer
        Get
            Return Minimum
        End Get
        Set(value As Integer)
            Minimum = value
        End Set
    End Property

    Public Property MaxValue As Integer
        Get
            Return Maximum
        End Get
        Set(value As Integer)
            Maximum = value
        End Set
    End Property

    Public Property ChangeLarge As Integer
        Get
            Return LargeChange
        End Get
        Set(value As Integer)
            LargeChange = value
        End Set
    End Property

    Public Property ChangeSmall As Integer
        Get
            Return SmallChange
        End Get
        Set(value As Integer)
            SmallChange = value
        End Set
    End Property

    Public Property TickInterval As Integer
        Get
            Return TickFrequency
        End Get
        Set(value As Integer)
            TickFrequency = value
        End Set
    End Property

    ''' <summary>
    ''' From here on each property only stores its value, and none changes how the inherited Windows
    ''' Forms TrackBar draws or behaves. In the colour track-bar control that this class stands in
    ''' for, the slider, tick, colour and value-box settings set the control's look.
    ''' </summary>
    Public Property TickOffset As Integer
    Public Property TickWidth As Integer
    Public Property TickThickness As Single
    Public Property TickType As eTickType
    Public Property SliderSize As Size
    Public Property SliderShape As eShape
    Public Property SliderWidthHigh As Single
    Public Property SliderWidthLow As Single
    Public Property SliderColorHigh As ColorLinearGradient
    Public Property SliderColorLow As ColorLinearGradient
    Public Property AButColor As ColorPack
    Public Property ColorUp As ColorPack
    Public Property ColorDown As ColorPack
    Public Property ColorHover As ColorPack
    Public Property ArrowColorUp As Color
    Public Property ArrowColorDown As Color
    Public Property ArrowColorHover As Color
    Public Property ValueBoxBackColor As Color
    Public Property ValueBoxBorder As Color
    Public Property ValueBoxFontColor As Color
    Public Property ValueDivisor As eValueDivisor
    Public Property ValueAdjusted As Single
    Public Property ValueStrFormat As String
    Public Property FloatValue As Boolean
    Public Property Label As String
    Public Property ShowFocus As Boolean
    Public Property UpDownWidth As Integer
End Class

Public Class ColorPack
    Public Property Border As Color
    Public Property Face As Color
    Public Property Highlight As Color
End Class

Public Class ColorLinearGradient
    Public Property ColorA As Color
    Public Property ColorB As Color
End Class
