' Couples the gTrkBar1 slider with textBox1 so that one integer value can be changed by dragging
' or by typing. Slider changes go through trkBar_ValueChanged, which steps past skipped values,
' snaps to ChangeIncrement, shows value × ScaleFactor in the text box and raises ValueChanged.
' Typed text is committed in textBox_Leave: it is parsed, snapped, converted back through
' OffsetValue and ScaleFactor, and written to the slider, which then runs the slider handler.
' _previousValue holds the last accepted slider value, and both handlers compare against it to
' decide the rounding direction. Most properties just forward to the slider.
Imports System.ComponentModel

''' <summary>
''' Makes ValueChanged the event the Windows Forms designer selects by default for this control.
''' </summary>
<DefaultEvent("ValueChanged")>
Public Class calneTia
    Dim SCALE_FACTOR As Decimal = 1
    Dim OFFSET_VALUE As Decimal = 0
    Dim _textBoxStringFormat As String = ""
    Dim _textBoxName As String

    Dim _hexEntry As Boolean = False
    ''' <summary>
    ''' Raised once at the end of each run of trkBar_ValueChanged, after snapping, passing on the
    ''' slider's own EventArgs.
    ''' </summary>
    Event ValueChanged As EventHandler

    Public Sub New()
        InitializeComponent()

        textBox1.BackColor = Color.White
        textBox1.ForeColor = Color.Black
        ' Seeds the direction baseline so that the first slider move is compared against the
        ' starting value rather than against zero.
        _previousValue = gTrkBar1.Value
        textBox1.Text = (gTrkBar1.Value * SCALE_FACTOR).ToString(_textBoxStringFormat)
    End Sub

    Private Sub calneTia_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Makes the control fill whatever container it is placed in.
        Me.Dock = DockStyle.Fill
    End Sub

    Public Property Value As Integer
        Set(value As Integer)
            ' Clamps out-of-range values to the slider limits before writing them, then refreshes
            ' the text from the stored slider value.
            If value < minValue Then
                gTrkBar1.Value = minValue
            ElseIf value > maxValue Then
                gTrkBar1.Value = maxValue
            Else
                gTrkBar1.Value = value
            End If
            textBox1.Text = (gTrkBar1.Value * SCALE_FACTOR).ToString(_textBoxStringFormat)
        End Set
        Get
            Return gTrkBar1.Value
        End Get
    End Property

    ''' <summary>
    ''' This property and the ones after it down to ChangeSmall store nothing here; each reads or
    ''' writes the matching setting on gTrkBar1.
    ''' </summary>
    Public Property minValue As Integer
        Get
            Return gTrkBar1.MinValue
        End Get
        Set(value As Integer)
            gTrkBar1.MinValue = value
        End Set
    End Property
    Public Property maxValue As Integer
        Get
            Return gTrkBar1.MaxValue
        End Get
        Set(value As Integer)
            gTrkBar1.MaxValue = value
        End Set
    End Property
    Public Property tickInterval As Integer
        Get
            Return gTrkBar1.TickInterval
        End Get
        Set(value As Integer)
            gTrkBar1.TickInterval = value
        End Set
    End Property
    Public Property TickOffset As Integer
        Get

            Return gTrkBar1.TickOffset
        End Get
        Set(value As Integer)
            gTrkBar1.TickOffset = value
        End Set
    End Property
    Public Property TickWidth As Integer
        Get

            Return gTrkBar1.TickWidth
        End Get
        Set(value As Integer)
            gTrkBar1.TickWidth = value
        End Set
    End Property
    Public Property TickThickness As Single
        Get

            Return gTrkBar1.TickThickness
        End Get
        Set(value As Single)
            gTrkBar1.TickThickness = value
        End Set
    End Property
    Public Property SliderSize As Size
        Get
            Return gTrkBar1.SliderSize
        End Get
        Set(value As Size)
            gTrkBar1.SliderSize = value

        End Set
    End Property
    Public Property ChangeLarge As Integer
        Get
            Return gTrkBar1.ChangeLarge
        End Get
        Set(value As Integer)
            gTrkBar1.ChangeLarge = value
        End Set
    End Property
    Public Property ChangeSmall As Integer
        Get
            Return gTrkBar1.ChangeSmall
        End Get
        Set(value As Integer)
            gTrkBar1.ChangeSmall = value
        End Set
    End Property
    Dim _changeIncrement As Integer = 1
    ''' <summary>
    ''' Step size for the snapping in both handlers. It is used as a Decimal Mod divisor, so a value
    ''' of zero raises DivideByZeroException.
    ''' </summary>
    Public Property ChangeIncrement As Integer
        Get
            Return _changeIncrement
        End Get
        Set(value As Integer)
            _changeIncrement = value
        End Set
    End Property
    Public Property ScaleFactor As Decimal
        Get
            Return SCALE_FACTOR
        End Get
        Set(value As Decimal)
            ' The displayed value is the raw slider value times this factor; for example, 25 × 0.1
            ' with format "0.0" shows "2.5". The text is refreshed at once.
            SCALE_FACTOR = value
            textBox1.Text = (gTrkBar1.Value * SCALE_FACTOR).ToString(_textBoxStringFormat)
        End Set
    End Property
    Public Property OffsetValue As Decimal
        Get
            Return OFFSET_VALUE
        End Get
        Set(value As Decimal)
            ' Read only in textBox_Leave, where it is subtracted from typed text before scaling.
            ' Setting it does not refresh the text box.
            OFFSET_VALUE = value

        End Set
    End Property
    Dim _skipValues As Boolean = False
    Public Property SkipValues As Boolean
        Get
            Return _skipValues
        End Get
        Set(value As Boolean)
            _skipValues = value
        End Set
    End Property
    ''' <summary>
    ''' Consulted only when SkipValues is True and the list is not Nothing. The setter keeps the
    ''' caller's list reference, so later edits to that list take effect.
    ''' </summary>
    Dim _skippedValues As List(Of Integer)
    Public Property SkippedValues As List(Of Integer)
        Get
            Return _skippedValues
        End Get
        Set(value As List(Of Integer))
            _skippedValues = value
        End Set
    End Property
    'Pass only the part of the string format that is applicable to the textbox  => e.g., 0.000
    Public Property textBoxformatString As String
        Get
            Return _textBoxStringFormat
        End Get
        Set(value As String)
            _textBoxStringFormat = value
            textBox1.Text = (gTrkBar1.Value * SCALE_FACTOR).ToString(_textBoxStringFormat)
        End Set
    End Property

    Public Property textBoxName As String
        Get
            Return _textBoxName
        End Get
        Set(value As String)
            ' Used only to name the field in the error messages shown by textBox_Leave.
            _textBoxName = value
        End Set
    End Property
    Public Property textBoxAlignment As HorizontalAlignment
        Get
            Return textBox1.TextAlign
        End Get
        Set(value As HorizontalAlignment)
            textBox1.TextAlign = value
        End Set
    End Property
    Public Property textBoxForeColor As Color
        Get
            Return textBox1.ForeColor
        End Get
        Set(value As Color)
            textBox1.ForeColor = value
        End Set
    End Property
    ''' <summary>
    ''' Last accepted raw slider value, used to tell whether a change moved up or down.
    ''' </summary>
    Dim _previousValue As Integer = 0
    Private Sub trkBar_ValueChanged(sender As System.Object, e As System.EventArgs) Handles gTrkBar1.ValueChanged
        Dim tmp As Decimal
        tmp = gTrkBar1.Value
        If _skipValues Then
            If Not IsNothing(_skippedValues) Then
                ' Each pass moves the slider one step off a listed value: up if it is above the
                ' last accepted value, otherwise down. The result is then recorded as the last
                ' accepted value.
                While _skippedValues.Contains(gTrkBar1.Value)
                    If gTrkBar1.Value > _previousValue Then
                        gTrkBar1.Value += 1
                    Else
                        gTrkBar1.Value -= 1
                    End If
                    _previousValue = gTrkBar1.Value
                End While
            End If
        End If

        ' Snaps off-grid values by direction. With minValue 0, scale 1 and increment 5, moving up
        ' from 10 to 13 gives 13 − 3 + 5 = 15, and moving down from 15 to 12 gives 12 − 2 = 10.
        If (tmp * SCALE_FACTOR - minValue) Mod _changeIncrement <> 0 Then
            If tmp > _previousValue Then
                tmp -= tmp Mod _changeIncrement
                tmp += _changeIncrement
                If tmp > maxValue Then
                    ' An upward snap past the maximum lands on maxValue if it is a multiple of the
                    ' increment, otherwise on the largest multiple below it; with max 17 and
                    ' increment 5 that is 15.
                    If maxValue Mod _changeIncrement = 0 Then
                        tmp = maxValue
                    Else
                        tmp = maxValue - maxValue Mod _changeIncrement
                    End If
                End If
            Else
                tmp -= tmp Mod _changeIncrement
                If tmp < minValue Then tmp = minValue
            End If
            gTrkBar1.Value = tmp * SCALE_FACTOR

            textBox1.Text = (tmp * SCALE_FACTOR).ToString(_textBoxStringFormat)
        Else
            textBox1.Text = (gTrkBar1.Value * SCALE_FACTOR).ToString(_textBoxStringFormat)
        End If

        _previousValue = gTrkBar1.Value

        ' Rewrites the text after either branch so that it matches the slider value as finally
        ' stored.
        textBox1.Text = (gTrkBar1.Value * SCALE_FACTOR).ToString(_textBoxStringFormat)

        RaiseEvent ValueChanged(Me, e)

    End Sub

    Private Sub textBox_Leave(sender As Object, e As EventArgs) Handles textBox1.Leave
        Try
            Dim tmp As Decimal
            ' Parse failure shows an error and restores the text from the slider (including
            ' OffsetValue) without touching the slider.
            If Not Decimal.TryParse(textBox1.Text.Trim, tmp) Then
                MessageBox.Show(String.Format("Invalid entry '{0}' in " & _textBoxName & " entry box", textBox1.Text), "Invalid Value Entered",
                    MessageBoxButtons.OK, MessageBoxIcon.Error)
                textBox1.Text = Format(gTrkBar1.Value * SCALE_FACTOR + OFFSET_VALUE, _textBoxStringFormat)
                Exit Sub
            Else
                ' Same direction-based snapping as the slider handler, applied to the typed number
                ' without the scale factor. An upward overshoot clamps straight to maxValue.
                If (tmp - minValue) Mod _changeIncrement <> 0 Then
                    If tmp > _previousValue Then
                        tmp -= tmp Mod _changeIncrement
                        tmp += _changeIncrement
                        If tmp > maxValue Then tmp = maxValue
                    Else
                        tmp -= tmp Mod _changeIncrement
                        If tmp < minValue Then tmp = minValue
                    End If
                    textBox1.Text = tmp.ToString
                End If
            End If
            ' Converts display back to raw with offset and scale. With OffsetValue 1 and
            ' ScaleFactor 0.5, an entry of 4 gives (4 − 1) / 0.5 = 6. Math.Round on Decimal rounds
            ' midpoints to even, so 2.5 becomes 2.
            Dim newval As Integer = Math.Round((tmp - OFFSET_VALUE) / SCALE_FACTOR, 0)
            If newval = gTrkBar1.Value Then
                ' The slider value will not change here, so the handler is called directly to
                ' reformat the text and still raise ValueChanged.
                trkBar_ValueChanged(sender, e)
            ElseIf (newval >= gTrkBar1.MinValue) And (newval <= gTrkBar1.MaxValue) Then
                gTrkBar1.Value = newval
            Else
                ' Out-of-range entries are rejected with the slider limits shown in display units,
                ' and the text is restored from the slider.
                Dim str1 As String = "Invalid entry '{0}' in " & _textBoxName & " entry box" & vbCrLf &
                    "The valid range is {1} to {2} for the field"
                Dim strmin As String = (gTrkBar1.MinValue * SCALE_FACTOR).ToString(_textBoxStringFormat)
                Dim strmax As String = (gTrkBar1.MaxValue * SCALE_FACTOR).ToString(_textBoxStringFormat)
                MessageBox.Show(String.Format(str1, textBox1.Text, strmin, strmax), "Invalid Value Entered",
                    MessageBoxButtons.OK, MessageBoxIcon.Error)

                textBox1.Text = (gTrkBar1.Value * SCALE_FACTOR + OFFSET_VALUE).ToString(_textBoxStringFormat)
            End If
        Catch ex As Exception
            MessageBox.Show(String.Format("Invalid entry '{0}' in " & _textBoxName & " entry box", textBox1.Text), "Invalid Value Entered",
                   MessageBoxButtons.OK, MessageBoxIcon.Error)
            textBox1.Text = Format(gTrkBar1.Value * SCALE_FACTOR + OFFSET_VALUE, _textBoxStringFormat)
            Exit Sub
        End Try

    End Sub

    Private Sub textBox1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles textBox1.KeyPress
        Dim numChars As Integer
        numChars = Asc(e.KeyChar)
        ' Enter is swallowed and moves focus to the slider, which fires Leave on the text box and
        ' so commits the entry.
        If numChars = 13 Then
            e.Handled = True
            gTrkBar1.Focus()
            Exit Sub
        End If
        '45 = minus sign, 46 = decimal point, 48 = number 0, 57 = number 9, 8 = backspace 
        If (numChars > 44 And numChars < 47) Or _
           (numChars > 47 And numChars < 58) Or _
           numChars = 8 Then
            'nothing
        Else
            ' Every other key is dropped. The number and position of minus signs and decimal
            ' points are not checked here; TryParse in textBox_Leave rejects malformed text.
            e.Handled = True
        End If
    End Sub
End Class
