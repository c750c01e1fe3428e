''' <summary>
''' A form whose only shown behavior is closing itself when btnClose is clicked.
''' </summary>
Public Class frmFtdiDriverHelp
    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
End Class
