''' <summary>
''' Fills ds_supplementplans when the form loads and writes its pending changes back with Update
''' when actionSave is clicked.
''' </summary>
Public Class fm_supplementplans

    Private Sub fm_supplementplans_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ds_supplementplans.Fill()
    End Sub

    Private Sub actionSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles actionSave.Click
        ds_supplementplans.Update()
    End Sub

End Class
