''' <summary>
''' Editing screen that fills ds_activityevents when it loads and writes changes back with Update
''' only when actionSave is clicked.
''' </summary>
Public Class fm_activityEvents

    Private Sub fm_activityEvents_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ds_activityevents.Fill()
    End Sub

    Private Sub actionSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles actionSave.Click
        ds_activityevents.Update()
    End Sub

End Class
