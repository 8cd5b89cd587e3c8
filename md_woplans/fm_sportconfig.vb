''' <summary>
''' Fills ds_SportConfig when the form loads and writes its pending changes back with Update when
''' actionSave is clicked.
''' </summary>
Public Class fm_sportconfig

    Private Sub fm_sportconfig_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ds_SportConfig.Fill()
    End Sub

    Private Sub actionSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles actionSave.Click
        ds_SportConfig.Update()
    End Sub

End Class
