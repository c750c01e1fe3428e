''' <summary>
''' Pairs one main control's key/value names with a list of child control name pairs, storing both
''' as passed in.
''' </summary>
Public Class ControlNameSyncList
    Public Property MainControl As KeyValuePair(Of String, String)
    Public Property ChildControls As List(Of KeyValuePair(Of String, String))

    Sub New(ByRef mainControlKvp As KeyValuePair(Of String, String),
            ByVal childControlsKvpList As List(Of KeyValuePair(Of String, String)))

        MainControl = mainControlKvp
        ChildControls = childControlsKvpList


    End Sub

End Class
