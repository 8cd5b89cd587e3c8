''' <summary>
''' Editing screen that fills ds_cond_tests on load and calls its Update only from actionSave.
''' </summary>
Public Class fm_fittest

    Private Sub fm_fittest_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ds_cond_tests.Fill()
    End Sub

    Private Sub actionSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles actionSave.Click
        ds_cond_tests.Update()
    End Sub

End Class
