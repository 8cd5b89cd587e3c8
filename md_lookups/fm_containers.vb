''' <summary>
''' Fills ds_lu_containers when the form loads, and calls Update on it only from actionSave.
''' </summary>
Public Class fm_containers

    Private Sub fm_containers_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ds_lu_containers.Fill()
    End Sub

    Private Sub actionSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles actionSave.Click
        ds_lu_containers.Update()
    End Sub

End Class
