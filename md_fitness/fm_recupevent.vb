''' <summary>
''' Editing screen that fills ds_recup_events on load and saves it only through actionSave.
''' </summary>
Public Class fm_recupevent

    Private Sub fm_recupevent_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ds_recup_events.Fill()
    End Sub

    Private Sub actionSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles actionSave.Click
        ds_recup_events.Update()
    End Sub

End Class
