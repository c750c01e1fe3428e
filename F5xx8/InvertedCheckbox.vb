''' <summary>
''' CheckBox whose Checked property reads and writes the opposite of the underlying base check
''' state.
''' </summary>
Public Class InvertedCheckbox
    Inherits CheckBox

    Public Overloads Property Checked As Boolean
        Get
            Return Not MyBase.Checked
        End Get
        Set(value As Boolean)
            MyBase.Checked = Not value
        End Set
    End Property
End Class
