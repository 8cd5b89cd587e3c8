''' <summary>
''' Fills ds_WOmaxLoad when the form loads and writes its pending changes back with Update when
''' actionSave is clicked.
''' </summary>
Public Class fm_woMaxLoad

    Private Sub fm_woMaxLoad_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ds_WOmaxLoad.Fill()
    End Sub

    Private Sub actionSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles actionSave.Click
        ds_WOmaxLoad.Update()
    End Sub

End Class
