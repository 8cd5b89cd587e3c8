''' <summary>
''' Fills ds_supplementEvents when the form loads and writes its pending changes back with Update
''' when actionSave is clicked.
''' </summary>
Public Class fm_supplementevents

    Private Sub fm_supplementevents_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ds_supplementEvents.Fill()
    End Sub

    Private Sub actionSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles actionSave.Click
        ds_supplementEvents.Update()
    End Sub

End Class
