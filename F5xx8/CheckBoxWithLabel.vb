''' <summary>
''' Lets the designer hook up the re-raised CheckedChanged when the control is double-clicked.
''' </summary>
<System.ComponentModel.DefaultEvent("CheckedChanged")> _
Public Class checkBoxWithLabel
    Public Event CheckedChanged As System.EventHandler
    Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Label1.BackColor = Color.Transparent
        Label1.ForeColor = Color.Black
        CheckBox1.BackColor = Color.Transparent
        CheckBox1.ForeColor = Color.Black
    End Sub

    ''' <summary>
    ''' Until one of these is set or the state changes, Label1 shows the designer text
    ''' "UncheckedText", not these defaults.
    ''' </summary>
    Private _TextChecked As String = "TextChecked"
    Private _TextUnchecked As String = "TextUnchecked"
    Private _SeparateLabel As Boolean = True

#Disable warning BC42105 ' Function doesn't return a value on all code paths
#Disable warning BC42105 ' Function doesn't return a value on all code paths
    Property Checked As Boolean
        Set(value As Boolean)
            CheckBox1.Checked = value
        End Set
        Get
            Return CheckBox1.Checked
        End Get
    End Property
#Enable warning BC42105 ' Function doesn't return a value on all code paths
#Enable warning BC42105 ' Function doesn't return a value on all code paths

#Disable warning BC42105 ' Function doesn't return a value on all code paths
#Disable warning BC42105 ' Function doesn't return a value on all code paths
    Property TextCheckbox As String
        Set(value As String)
            CheckBox1.Text = value
        End Set
        Get
            Return CheckBox1.Text
        End Get
    End Property
#Enable warning BC42105 ' Function doesn't return a value on all code paths
#Enable warning BC42105 ' Function doesn't return a value on all code paths

#Disable warning BC42105 ' Function doesn't return a value on all code paths
#Disable warning BC42105 ' Function doesn't return a value on all code paths
    ''' <summary>
    ''' The label changes at once only while checked; otherwise the new text appears on the next
    ''' change to checked.
    ''' </summary>
    Property TextChecked As String
        Set(value As String)
            _TextChecked = value
            If CheckBox1.Checked = True Then
                Label1.Text = _TextChecked
            End If
        End Set
        Get
            Return _TextChecked
        End Get
    End Property
#Enable warning BC42105 ' Function doesn't return a value on all code paths
#Enable warning BC42105 ' Function doesn't return a value on all code paths

#Disable warning BC42105 ' Function doesn't return a value on all code paths
#Disable warning BC42105 ' Function doesn't return a value on all code paths
    ''' <summary>
    ''' The label changes at once only while unchecked; otherwise the new text appears on the next
    ''' change to unchecked.
    ''' </summary>
    Property TextUnchecked As String
        Set(value As String)
            _TextUnchecked = value
            If CheckBox1.Checked = False Then
                Label1.Text = _TextUnchecked
            End If
        End Set
        Get
            Return _TextUnchecked
        End Get
    End Property
#Enable warning BC42105 ' Function doesn't return a value on all code paths
#Enable warning BC42105 ' Function doesn't return a value on all code paths

    ''' <summary>
    ''' Puts the text for the current state in the label, or in the checkbox's own text when
    ''' SeparateLabel is off. It then re-raises the event with this control as sender.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged

        If CheckBox1.Checked Then
            If _SeparateLabel Then
                Label1.Text = _TextChecked
            Else
                CheckBox1.Text = _TextChecked
            End If
        Else
            If _SeparateLabel Then
                Label1.Text = _TextUnchecked
            Else
                CheckBox1.Text = _TextUnchecked
            End If
        End If

        RaiseEvent CheckedChanged(Me, e)

    End Sub


#Disable warning BC42105 ' Function doesn't return a value on all code paths
#Disable warning BC42105 ' Function doesn't return a value on all code paths
    Property ToolTipCheckBoxHint As String
        Set(value As String)
            ToolTip1.SetToolTip(CheckBox1, value)
        End Set
        Get
            Return ToolTip1.GetToolTip(CheckBox1)
        End Get
    End Property
#Enable warning BC42105 ' Function doesn't return a value on all code paths
#Enable warning BC42105 ' Function doesn't return a value on all code paths

#Disable warning BC42105 ' Function doesn't return a value on all code paths
#Disable warning BC42105 ' Function doesn't return a value on all code paths
    Property SeparateLabel As Boolean
        Set(value As Boolean)
            _SeparateLabel = value

            ' Rows at 50/50 show the label under the checkbox, and 100/0 hides the label row. The
            ' heights are changed only when the layout is currently the other one.
            If value = True Then
                If TableLayoutPanel1.RowStyles.Item(1).Height = 0 Then
                    TableLayoutPanel1.RowStyles.Item(0).Height = 50.0
                    TableLayoutPanel1.RowStyles.Item(1).Height = 50.0
                End If
            Else
                If TableLayoutPanel1.RowStyles.Item(1).Height > 0 Then
                    TableLayoutPanel1.RowStyles.Item(0).Height = 100.0
                    TableLayoutPanel1.RowStyles.Item(1).Height = 0
                End If
            End If
            ' Refreshes the text for the new mode. This also raises CheckedChanged although the
            ' checked state has not changed.
            Call CheckBox1_CheckedChanged(Me, New System.EventArgs())
        End Set
        Get
            Return _SeparateLabel
        End Get
    End Property
#Enable warning BC42105 ' Function doesn't return a value on all code paths
#Enable warning BC42105 ' Function doesn't return a value on all code paths

End Class
