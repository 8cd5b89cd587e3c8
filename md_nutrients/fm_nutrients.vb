''' <summary>
''' Fills ds_nutrients when the form loads and writes its pending changes back with Update when
''' actionSave is clicked.
''' </summary>
Public Class fm_nutrients

    Private Sub fm_nutrients_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ds_nutrients.Fill()
    End Sub

    Private Sub actionSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles actionSave.Click
        ds_nutrients.Update()
    End Sub

End Class
