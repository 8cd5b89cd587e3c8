''' <summary>
''' Editing screen that fills ds_cond_events on load and saves it back only through actionSave.
''' </summary>
Public Class fm_fitevent

    Private Sub fm_fitevent_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ds_cond_events.Fill()
    End Sub

    Private Sub actionSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles actionSave.Click
        ds_cond_events.Update()
    End Sub

End Class
