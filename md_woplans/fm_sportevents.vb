''' <summary>
''' Fills ds_SportEvents when the form loads and writes its pending changes back with Update when
''' actionSave is clicked.
''' </summary>
Public Class fm_sportevents

    Private Sub fm_sportevents_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ds_SportEvents.Fill()
    End Sub

    Private Sub actionSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles actionSave.Click
        ds_SportEvents.Update()
    End Sub

End Class
