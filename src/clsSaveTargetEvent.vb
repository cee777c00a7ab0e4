''' <summary>
''' Relays tile actions: a tile calls a Raise method, and every handler attached to that same
''' instance receives the tile.
''' </summary>
Public Class clsSaveTargetEvent

    Public Event TargetNameClicked(ByRef obj As SaveTargetControl)
    Public Sub RaiseTargetNameClicked(ByRef obj As SaveTargetControl)
        RaiseEvent TargetNameClicked(obj)
    End Sub
    Public Event DeleteTarget(ByRef obj As SaveTargetControl)
    Public Sub RaiseDeleteTarget(ByRef obj As SaveTargetControl)
        RaiseEvent DeleteTarget(obj)
    End Sub
End Class
