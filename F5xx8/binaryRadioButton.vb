''' <summary>
''' A selector control that lets the user pick exactly one of seven positions, numbered 6 down to 0,
''' and reports the pick as a Byte. Each button's handler clears the other six, stores its own
''' number in _value, then raises CheckedChanged. The Value setter drives the same buttons from code
''' after a range check. The text properties pass straight through to the labels' Text.
''' </summary>
<System.ComponentModel.DefaultEvent("CheckedChanged")>
Public Class binaryRadioButton

    ''' <summary>
    ''' Raised only when a button turns on, after the other buttons are cleared and _value is
    ''' updated, so a subscriber reading Value sees the new number.
    ''' </summary>
    Public Event CheckedChanged As EventHandler
    Private _TextChecked As String = "TextChecked"
    Private _TextUnchecked As String = "TextUnchecked"
    ''' <summary>
    ''' Holds the number of the button last turned on; it stays 0 until a selection or a Value
    ''' assignment changes it.
    ''' </summary>
    Private _value As Byte
    ''' <summary>
    ''' Upper bound enforced by the Value setter and exposed through MaxValue.
    ''' </summary>
    Private _MAX_VALUE As Byte = 6
    Private _MIN_VALUE As Byte = 0

    ''' <summary>
    ''' Does nothing when rb6 turns off. Clearing the other buttons sets them to unchecked, so their
    ''' own handlers fail their Checked test and raise nothing. One selection therefore raises one
    ''' CheckedChanged.
    ''' </summary>
    Private Sub rbCheckedChanged(sender As Object, e As EventArgs)
        If rb6.Checked Then
            rb5.Checked = False
            rb4.Checked = False
            rb3.Checked = False
            rb2.Checked = False
            rb1.Checked = False
            rb0.Checked = False
            _value = 6

            RaiseEvent CheckedChanged(Me, e)
        End If
    End Sub

    ''' <summary>
    ''' Follows the same pattern as the rb6 handler, with 5 as the stored number; the handlers below
    ''' differ only in their button and number.
    ''' </summary>
    Private Sub rb5CheckedChanged(sender As Object, e As EventArgs)
        If rb5.Checked Then
            rb6.Checked = False
            rb4.Checked = False
            rb3.Checked = False
            rb2.Checked = False
            rb1.Checked = False
            rb0.Checked = False
            _value = 5

            RaiseEvent CheckedChanged(Me, e)
        End If
    End Sub

    Private Sub rb4CheckedChanged(sender As Object, e As EventArgs)
        If rb4.Checked Then
            rb6.Checked = False
            rb5.Checked = False
            rb3.Checked = False
            rb2.Checked = False
            rb1.Checked = False
            rb0.Checked = False
            _value = 4

            RaiseEvent CheckedChanged(Me, e)
        End If
    End Sub

    Private Sub rb3CheckedChanged(sender As Object, e As EventArgs)
        If rb3.Checked Then
            rb6.Checked = False
            rb5.Checked = False
            rb4.Checked = False
            rb2.Checked = False
            rb1.Checked = False
            rb0.Checked = False
            _value = 3

            RaiseEvent CheckedChanged(Me, e)
        End If
    End Sub

    Private Sub rb2CheckedChanged(sender As Object, e As EventArgs)
        If rb2.Checked Then
            rb6.Checked = False
            rb5.Checked = False
            rb4.Checked = False
            rb3.Checked = False
            rb1.Checked = False
            rb0.Checked = False
            _value = 2

            RaiseEvent CheckedChanged(Me, e)
        End If
    End Sub

    Private Sub rb1CheckedChanged(sender As Object, e As EventArgs)
        If rb1.Checked Then
            rb6.Checked = False
            rb5.Checked = False
            rb4.Checked = False
            rb3.Checked = False
            rb2.Checked = False
            rb0.Checked = False
            _value = 1

            RaiseEvent CheckedChanged(Me, e)
        End If
    End Sub

    ''' <summary>
    ''' Position 0 matches the starting value of _value, yet checking it still raises
    ''' CheckedChanged.
    ''' </summary>
    Private Sub rb0CheckedChanged(sender As Object, e As EventArgs)
        If rb0.Checked Then
            rb6.Checked = False
            rb5.Checked = False
            rb4.Checked = False
            rb3.Checked = False
            rb2.Checked = False
            rb1.Checked = False
            _value = 0

            RaiseEvent CheckedChanged(Me, e)
        End If
    End Sub

    Property Value As Byte
        Get
            Return _value
        End Get
        Set(val As Byte)
            ' Rejects numbers outside MIN to MAX before any button changes. For example, Value = 7
            ' throws, and the buttons and _value are left unchanged.
            If val < _MIN_VALUE Or val > _MAX_VALUE Then
                Throw New System.Exception("Value out of range")
            End If

            ' Each right side is a Boolean comparison, so only the matching button is set true.
            ' For example, val = 3 checks rb3 and unchecks the other six.
            rb6.Checked = val = 6
            rb5.Checked = val = 5
            rb4.Checked = val = 4
            rb3.Checked = val = 3
            rb2.Checked = val = 2
            rb1.Checked = val = 1
            rb0.Checked = val = 0

            ' Stored after the buttons, so the getter returns val even if no button handler runs.
            _value = val
        End Set
    End Property

    ''' <summary>
    ''' Has no field behind it; it reads and writes controlLabel.Text directly.
    ''' </summary>
    Property ControlText As String
        Get
            Return controlLabel.Text
        End Get
        Set(str As String)
            controlLabel.Text = str
        End Set
    End Property

    ''' <summary>
    ''' Like Bit5Label through Bit0Label below, it maps to the caption label of its matching button.
    ''' </summary>
    Property Bit6Label As String
        Get
            Return rb6Label.Text
        End Get
        Set(str As String)
            rb6Label.Text = str
        End Set
    End Property

    Property Bit5Label As String
        Get
            Return rb5Label.Text
        End Get
        Set(str As String)
            rb5Label.Text = str
        End Set
    End Property

    Property Bit4Label As String
        Get
            Return rb4Label.Text
        End Get
        Set(str As String)
            rb4Label.Text = str
        End Set
    End Property

    Property Bit3Label As String
        Get
            Return rb3Label.Text
        End Get
        Set(str As String)
            rb3Label.Text = str
        End Set
    End Property

    Property Bit2Label As String
        Get
            Return rb2Label.Text
        End Get
        Set(str As String)
            rb2Label.Text = str
        End Set
    End Property

    Property Bit1Label As String
        Get
            Return rb1Label.Text
        End Get
        Set(str As String)
            rb1Label.Text = str
        End Set
    End Property

    Property Bit0Label As String
        Get
            Return rb0Label.Text
        End Get
        Set(str As String)
            rb0Label.Text = str
        End Set
    End Property

    ''' <summary>
    ''' Read-only, so outside code can query the range the setter checks but cannot change it.
    ''' </summary>
    ReadOnly Property MaxValue As Byte
        Get
            Return _MAX_VALUE
        End Get
    End Property

    ReadOnly Property MinValue As Byte
        Get
            Return _MIN_VALUE
        End Get
    End Property
End Class
