' Sets up a save-target list by seeding one default entry on load and adding more by button,
' disabling the button once the list reports more than one target.
Imports MetroFramework.Controls

Public Class SaveTargetConfigControl

    Public Sub AddTarget()
        Dim uuid As String = Guid.NewGuid.ToString
        ' Each new entry gets a fresh GUID string as its identifier.
        SaveTargetControlList1.AddSaveTarget("Desktop", "", uuid, "JPG", True)
        SaveTargetControlList1.AddDummy()
    End Sub

    Private Sub MB_ADD_TARGET_Click(sender As Object, e As EventArgs) Handles MB_ADD_TARGET.Click
        AddTarget()

        ' After load seeds one target, the first click makes two, so the button is disabled.
        If SaveTargetControlList1.GetTargetList.Count > 1 Then
            MB_ADD_TARGET.Enabled = False
        End If


    End Sub

    Private Sub SaveTargetConfigControl_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim uuid As String = Guid.NewGuid.ToString
        SaveTargetControlList1.ClearLayout()
        SaveTargetControlList1.AddSaveTarget("Desktop", "", uuid, "JPG", True)
        SaveTargetControlList1.AddDummy()
    End Sub
End Class
