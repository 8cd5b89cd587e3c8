''' <summary>
''' Fills ds_ReadingTypes when the form loads and writes its pending changes back with Update when
''' actionSave is clicked.
''' </summary>
Public Class fm_readingtypes

    Private Sub fm_readingtypes_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ds_ReadingTypes.Fill()
    End Sub

    Private Sub actionSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles actionSave.Click
        ds_ReadingTypes.Update()
    End Sub

End Class
