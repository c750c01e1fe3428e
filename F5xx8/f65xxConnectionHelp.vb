''' <summary>
''' A form whose only handler here closes it from Button1.
''' </summary>
Public Class f65xxConnectionHelp



    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Close()
    End Sub
End Class
